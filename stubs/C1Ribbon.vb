' Stand-in (not the original library): the status bar of the main window (F_) with its labels,
' written from the calls in F_ and the code that sets the labels. The bar is a plain control
' docked at the bottom; the labels of the left pane stand at its left, those of the right pane
' at its right (in the order they were added). A click or double-click on a label reaches the
' bar's MouseClick / MouseDoubleClick with its mouse button, and each label raises its own
' MouseEnter / MouseLeave. Label tooltips break lines at "<br>".
Imports System.ComponentModel

Namespace C1.Win.C1Ribbon

    Public Enum VisualStyle
        Office2007Black = 0
    End Enum

    ''' <summary>A text (with an optional small image) in the status bar.</summary>
    Public Class RibbonLabel
        Inherits Label

        Private _ToolTip As String = ""
        Private _SmallImage As Image
        Private _MinTextWidth As Integer
        ' Visible as set on the label itself (Visible reads False while the form is hidden).
        Friend Shown As Boolean = True

        Public Sub New()
            AutoSize = False
            SetStyle(ControlStyles.StandardClick Or ControlStyles.StandardDoubleClick, True)
        End Sub

        Private ReadOnly Property Bar As C1StatusBar
            Get
                Return TryCast(Parent, C1StatusBar)
            End Get
        End Property

        Public Property ToolTip As String
            Get
                Return _ToolTip
            End Get
            Set(value As String)
                _ToolTip = If(value, "")
                Bar?.Tips.SetToolTip(Me, _ToolTip)
            End Set
        End Property

        Public Property SmallImage As Image
            Get
                Return _SmallImage
            End Get
            Set(value As Image)
                _SmallImage = value
                Bar?.PerformLayout() : Invalidate()
            End Set
        End Property

        ''' <summary>The text part is at least this wide (pixels).</summary>
        Public Property MinTextWidth As Integer
            Get
                Return _MinTextWidth
            End Get
            Set(value As Integer)
                _MinTextWidth = value
                Bar?.PerformLayout()
            End Set
        End Property

        Friend Function ItemWidth() As Integer
            Dim w As Integer = Math.Max(_MinTextWidth, TextRenderer.MeasureText(Text, Font).Width)
            If _SmallImage IsNot Nothing Then w += _SmallImage.Width + 2
            Return Math.Max(w + 8, 16)
        End Function

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Bar?.PerformLayout()
        End Sub

        Protected Overrides Sub SetVisibleCore(value As Boolean)
            Shown = value
            MyBase.SetVisibleCore(value)
            Bar?.PerformLayout()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim x As Integer = 4
            If _SmallImage IsNot Nothing Then
                e.Graphics.DrawImage(_SmallImage, x, (Height - _SmallImage.Height) \ 2, _SmallImage.Width, _SmallImage.Height)
                x += _SmallImage.Width + 2
            End If
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(x, 0, Width - x, Height), ForeColor,
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.NoPrefix)
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            Bar?.ItemMouse(Me, e, False)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Bar?.ItemMouse(Me, e, True)
        End Sub
    End Class

    ''' <summary>The labels of one pane; adding one puts it on the bar.</summary>
    Public Class RibbonLabelCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonLabel)
        Private ReadOnly Bar As C1StatusBar

        Friend Sub New(bar As C1StatusBar)
            Me.Bar = bar
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RibbonLabel)
            MyBase.InsertItem(index, item)
            Bar.Controls.Add(item)
            Bar.Tips.SetToolTip(item, item.ToolTip)
            Bar.PerformLayout()
        End Sub
    End Class

    Public Class C1StatusBar
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly Tips As New C1.Win.C1SuperTooltip.C1SuperTooltip
        Private _VisualStyle As VisualStyle
        Public ReadOnly Property LeftPaneItems As RibbonLabelCollection
        Public ReadOnly Property RightPaneItems As RibbonLabelCollection

        Public Sub New()
            LeftPaneItems = New RibbonLabelCollection(Me)
            RightPaneItems = New RibbonLabelCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            ' The bar takes no keyboard focus, so F_ gets the key presses (the service-mode key).
            SetStyle(ControlStyles.Selectable, False)
            Dock = DockStyle.Bottom
            ' Shown also while a child window has the focus.
            Tips.ShowAlways = True
            Height = 22
            VisualStyle = VisualStyle.Office2007Black
        End Sub

        Public Property VisualStyle As VisualStyle
            Get
                Return _VisualStyle
            End Get
            Set(value As VisualStyle)
                _VisualStyle = value
                BackColor = Color.FromArgb(48, 48, 48)
                ForeColor = Color.White
            End Set
        End Property

        ''' <summary>A label's click or double-click, passed on as the bar's own.</summary>
        Friend Sub ItemMouse(item As RibbonLabel, e As MouseEventArgs, doubleClick As Boolean)
            Dim args As New MouseEventArgs(e.Button, e.Clicks, e.X + item.Left, e.Y + item.Top, e.Delta)
            If doubleClick Then OnMouseDoubleClick(args) Else OnMouseClick(args)
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim x As Integer = 2
            For Each l As RibbonLabel In LeftPaneItems
                If l.Shown Then l.SetBounds(x, 1, l.ItemWidth(), Height - 2) : x += l.Width + 2
            Next
            Dim r As Integer = Width - 2
            For i As Integer = RightPaneItems.Count - 1 To 0 Step -1
                Dim l As RibbonLabel = RightPaneItems(i)
                If l.Shown Then l.SetBounds(r - l.ItemWidth(), 1, l.ItemWidth(), Height - 2) : r = l.Left - 2
            Next
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ' A thin line before each label of the right pane.
            Using pen As New Pen(Color.Gray)
                e.Graphics.DrawLine(pen, 0, 0, Width, 0)
                For Each l As RibbonLabel In RightPaneItems
                    If l.Shown Then e.Graphics.DrawLine(pen, l.Left - 1, 3, l.Left - 1, Height - 4)
                Next
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout(True)
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Tips.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
