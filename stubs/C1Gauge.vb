' Stand-in (not the original library): a plain linear gauge control for the calibration screen
' (F_Cal) and the input monitor (F_Check_IM), written from the calls in those forms. It draws a
' linear scale, each range as a coloured band from From to To, and each pointer at its value,
' and redraws when a value changes.
'
' Geometry used here: the gauge is drawn inside a viewport (the largest rectangle with
' Viewport.AspectRatio = width / height that fits the control, at its top left corner). The
' scale runs along the viewport from AxisStart to AxisStart + AxisLength (fractions of its
' length); Vertical runs downwards, IsReversed turns the direction round. Across the scale the
' band is BaseFactor times the viewport's cross size thick, starting at its top (horizontal)
' or left (vertical) edge; positions across it (Location, Offset, Length, Width) are percent of
' that thickness, 0 at the edge.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace C1.Win.C1Gauge

    Public Enum C1GaugeOrientation
        Horizontal = 0
        Vertical = 1
    End Enum

    Public Enum C1GaugePointerShape
        ''' <summary>A block across the scale, Width wide along it, centred on the value.</summary>
        Rectangle = 0
        ''' <summary>A triangle whose base (Width wide) sits at Offset and whose tip points across.</summary>
        Triangle = 1
        ''' <summary>A bar from BaseOrigin to the value; Width is its thickness.</summary>
        RectangularStrip = 2
    End Enum

    Public Enum C1GaugeAlignment
        ''' <summary>Location is counted from the edge of the band.</summary>
        Edge = 0
        ''' <summary>Location is counted from the middle of the band.</summary>
        Center = 1
    End Enum

    ''' <summary>Border of a range or pointer (Transparent or Empty draws none).</summary>
    Public Class GaugeBorder
        Friend Owner As GaugeItem
        Private _Color As Color = Color.Empty
        Public Property Color As Color
            Get
                Return _Color
            End Get
            Set(value As Color)
                _Color = value : Owner?.Changed()
            End Set
        End Property
    End Class

    ''' <summary>Filling of a range or pointer; Color2 (if set) makes a gradient along the scale.</summary>
    Public Class GaugeFilling
        Friend Owner As GaugeItem
        Private _Color As Color = Color.Gray
        Private _Color2 As Color = Color.Empty
        Public Property Color As Color
            Get
                Return _Color
            End Get
            Set(value As Color)
                _Color = value : Owner?.Changed()
            End Set
        End Property
        Public Property Color2 As Color
            Get
                Return _Color2
            End Get
            Set(value As Color)
                _Color2 = value : Owner?.Changed()
            End Set
        End Property
    End Class

    ''' <summary>Common part of pointers and decorators: knows its gauge, to redraw it.</summary>
    Public MustInherit Class GaugeItem
        Friend Gauge As C1GaugeBase
        Public Property ViewTag As Long
        Friend Sub Changed()
            Gauge?.Changed()
        End Sub
    End Class

    Public MustInherit Class C1GaugeDecorator
        Inherits GaugeItem
        Friend MustOverride Sub Draw(g As Graphics, lg As C1LinearGauge)
    End Class

    ''' <summary>A coloured band from From to To (NaN = the scale's start or end).</summary>
    Public Class C1GaugeRange
        Inherits C1GaugeDecorator

        Private _From As Double = Double.NaN, _To As Double = Double.NaN
        Public ReadOnly Property Border As New GaugeBorder
        Public ReadOnly Property Filling As New GaugeFilling
        Public Property Alignment As C1GaugeAlignment
        Public Property Location As Double
        Public Property Location2 As Double
        Public Property Width As Double
        Public Property Width2 As Double

        Public Sub New()
            Border.Owner = Me : Filling.Owner = Me
        End Sub

        Public Property From As Double
            Get
                Return _From
            End Get
            Set(value As Double)
                _From = value : Changed()
            End Set
        End Property

        Public Property [To] As Double
            Get
                Return _To
            End Get
            Set(value As Double)
                _To = value : Changed()
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics, lg As C1LinearGauge)
            Dim v1 As Double = If(Double.IsNaN(_From), 0, _From)
            Dim v2 As Double = If(Double.IsNaN(_To), lg.Maximum, _To)
            Dim shift As Double = If(Alignment = C1GaugeAlignment.Center, 50, 0)
            ' Band at the From end and at the To end (a range may taper).
            Dim a1 As Double = shift + Location - Width / 2, b1 As Double = shift + Location + Width / 2
            Dim a2 As Double = shift + Location2 - Width2 / 2, b2 As Double = shift + Location2 + Width2 / 2
            Dim pts() As PointF = {lg.Pt(v1, a1), lg.Pt(v2, a2), lg.Pt(v2, b2), lg.Pt(v1, b1)}
            Dim p1 As PointF = lg.Pt(v1, 0), p2 As PointF = lg.Pt(v2, 0)
            If Filling.Color2.IsEmpty OrElse (p1.X = p2.X And p1.Y = p2.Y) Then
                Using br As New SolidBrush(Filling.Color)
                    g.FillPolygon(br, pts)
                End Using
            Else
                Using br As New LinearGradientBrush(p1, p2, Filling.Color, Filling.Color2)
                    g.FillPolygon(br, pts)
                End Using
            End If
            C1LinearGauge.DrawBorder(g, Border.Color, pts)
        End Sub
    End Class

    Public Class C1GaugePointer
        Inherits GaugeItem

        Private _Value As Double
        Public ReadOnly Property Border As New GaugeBorder
        Public ReadOnly Property Filling As New GaugeFilling
        Public Property Length As Double
        Public Property Offset As Double
        Public Property Shape As C1GaugePointerShape
        Public Property ShapeAngle As Double
        Public Property Width As Double

        Public Sub New()
            Border.Owner = Me : Filling.Owner = Me
        End Sub

        Public Property Value As Double
            Get
                Return _Value
            End Get
            Set(value As Double)
                If value <> _Value Then _Value = value : Changed()
            End Set
        End Property

        Friend Sub Draw(g As Graphics, lg As C1LinearGauge)
            ' ShapeAngle 180 turns the pointer round across the scale.
            Dim dir As Double = If(Math.Cos(ShapeAngle * Math.PI / 180) < 0, -1, 1)
            Dim c1 As Double = Offset, c2 As Double = Offset + dir * Length
            Dim pts() As PointF
            Select Case Shape
                Case C1GaugePointerShape.RectangularStrip
                    Dim m As Double = (c1 + c2) / 2
                    pts = {lg.Pt(lg.BaseOrigin, m - Width / 2), lg.Pt(_Value, m - Width / 2),
                           lg.Pt(_Value, m + Width / 2), lg.Pt(lg.BaseOrigin, m + Width / 2)}
                Case C1GaugePointerShape.Triangle
                    Dim half As Double = lg.ValuePerPercent() * Width / 2
                    pts = {lg.Pt(_Value - half, c1), lg.Pt(_Value + half, c1), lg.Pt(_Value, c2)}
                Case Else
                    Dim half As Double = lg.ValuePerPercent() * Width / 2
                    pts = {lg.Pt(_Value - half, c1), lg.Pt(_Value + half, c1),
                           lg.Pt(_Value + half, c2), lg.Pt(_Value - half, c2)}
            End Select
            Using br As New SolidBrush(Filling.Color)
                g.FillPolygon(br, pts)
            End Using
            C1LinearGauge.DrawBorder(g, Border.Color, pts)
        End Sub
    End Class

    Public Class GaugeViewport
        Friend Gauge As C1GaugeBase
        Private _AspectRatio As Double
        ''' <summary>Width / height of the drawing area; 0 uses the whole control.</summary>
        Public Property AspectRatio As Double
            Get
                Return _AspectRatio
            End Get
            Set(value As Double)
                _AspectRatio = value : Gauge?.Changed()
            End Set
        End Property
    End Class

    Public MustInherit Class C1GaugeBase
        Friend Owner As C1Gauge
        Public Property Name As String = ""
        Public Property ViewTag As Long
        Public ReadOnly Property Viewport As New GaugeViewport

        Public Sub New()
            Viewport.Gauge = Me
        End Sub

        Friend Sub Changed()
            Owner?.Redraw()
        End Sub

        Friend MustOverride Sub Draw(g As Graphics, area As Rectangle)
    End Class

    Public Class C1LinearGauge
        Inherits C1GaugeBase

        Public Property AxisStart As Double = 0
        Public Property AxisLength As Double = 1
        Public Property BaseFactor As Double = 1
        ''' <summary>Value a strip pointer starts from.</summary>
        Public Property BaseOrigin As Double = 0
        Public Property IsReversed As Boolean
        Public Property Orientation As C1GaugeOrientation = C1GaugeOrientation.Horizontal
        Public ReadOnly Property Pointer As New C1GaugePointer
        Public ReadOnly Property MorePointers As New GaugeItems(Of C1GaugePointer)(Me)
        Public ReadOnly Property Decorators As New GaugeItems(Of C1GaugeDecorator)(Me)

        Private _Maximum As Double = 100
        ' Drawing geometry of the last paint (viewport, in pixels).
        Private vp As RectangleF

        Public Sub New()
            Pointer.Gauge = Me
        End Sub

        Public Property Maximum As Double
            Get
                Return _Maximum
            End Get
            Set(value As Double)
                _Maximum = value : Changed()
            End Set
        End Property

        ''' <summary>Value of the main pointer.</summary>
        Public Property Value As Double
            Get
                Return Pointer.Value
            End Get
            Set(value As Double)
                Pointer.Value = value
            End Set
        End Property

        ''' <summary>Value of the first of the more pointers.</summary>
        Public Property MorePointersValue_0 As Double
            Get
                Return MorePointers(0).Value
            End Get
            Set(value As Double)
                MorePointers(0).Value = value
            End Set
        End Property

        Friend Overrides Sub Draw(g As Graphics, area As Rectangle)
            vp = area
            Dim ar As Double = Viewport.AspectRatio
            If ar > 0 AndAlso area.Height > 0 Then
                If area.Width / area.Height > ar Then
                    vp.Width = CSng(area.Height * ar)
                Else
                    vp.Height = CSng(area.Width / ar)
                End If
            End If
            If vp.Width < 1 OrElse vp.Height < 1 Then Return

            g.SmoothingMode = SmoothingMode.AntiAlias
            For Each d As C1GaugeDecorator In Decorators
                d.Draw(g, Me)
            Next
            DrawScale(g)
            Pointer.Draw(g, Me)
            For Each p As C1GaugePointer In MorePointers
                p.Draw(g, Me)
            Next
        End Sub

        ''' <summary>The scale: its track outlined, with a tick at every tenth.</summary>
        Private Sub DrawScale(g As Graphics)
            Using pen As New Pen(Color.DimGray, 1)
                Dim pts() As PointF = {Pt(0, 0), Pt(_Maximum, 0), Pt(_Maximum, 100), Pt(0, 100)}
                g.DrawPolygon(pen, pts)
                For i As Integer = 1 To 9
                    g.DrawLine(pen, Pt(_Maximum * i / 10, 80), Pt(_Maximum * i / 10, 100))
                Next
            End Using
        End Sub

        ''' <summary>Pixel point of a value along the scale and a position across it (percent).</summary>
        Friend Function Pt(value As Double, across As Double) As PointF
            Dim t As Double = If(_Maximum = 0, 0, Math.Max(0, Math.Min(1, value / _Maximum)))
            Dim along As Double = AxisStart + t * AxisLength
            If IsReversed Then along = 1 - along
            If Orientation = C1GaugeOrientation.Vertical Then
                Return New PointF(CSng(vp.Left + across / 100 * BaseFactor * vp.Width), CSng(vp.Top + along * vp.Height))
            Else
                Return New PointF(CSng(vp.Left + along * vp.Width), CSng(vp.Top + across / 100 * BaseFactor * vp.Height))
            End If
        End Function

        ''' <summary>How much value one percent of the band's thickness spans along the scale.</summary>
        Friend Function ValuePerPercent() As Double
            Dim cross As Double = If(Orientation = C1GaugeOrientation.Vertical, vp.Width, vp.Height) * BaseFactor / 100
            Dim len As Double = If(Orientation = C1GaugeOrientation.Vertical, vp.Height, vp.Width) * AxisLength
            Return If(len <= 0, 0, cross * _Maximum / len)
        End Function

        Friend Shared Sub DrawBorder(g As Graphics, c As Color, pts() As PointF)
            If c.IsEmpty OrElse c.A = 0 Then Return
            Using pen As New Pen(c)
                g.DrawPolygon(pen, pts)
            End Using
        End Sub
    End Class

    ''' <summary>Pointers, decorators or gauges of a gauge; an added item redraws its owner.</summary>
    Public Class GaugeItems(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Private ReadOnly Owner As Object

        Friend Sub New(owner As Object)
            Me.Owner = owner
        End Sub

        Public Sub AddRange(items() As T)
            For Each i As T In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Dim gi = TryCast(item, GaugeItem)
            If gi IsNot Nothing Then gi.Gauge = DirectCast(Owner, C1GaugeBase) : gi.Changed()
            Dim gb = TryCast(item, C1GaugeBase)
            If gb IsNot Nothing Then gb.Owner = DirectCast(Owner, C1Gauge) : gb.Changed()
        End Sub
    End Class

    ''' <summary>The control that holds and draws the gauges.</summary>
    Public Class C1Gauge
        Inherits Control
        Implements ISupportInitialize

        Private initializing As Boolean
        Public ReadOnly Property Gauges As GaugeItems(Of C1GaugeBase)
        ''' <summary>Kept for the designers; this stand-in redraws at once on every change.</summary>
        Public Property FramesPerSecond As Integer = 30
        Public Property ViewTag As Long

        Public Sub New()
            Gauges = New GaugeItems(Of C1GaugeBase)(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Friend Sub Redraw()
            If Not initializing Then Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each gb As C1GaugeBase In Gauges
                gb.Draw(e.Graphics, ClientRectangle)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            Invalidate()
        End Sub
    End Class

End Namespace
