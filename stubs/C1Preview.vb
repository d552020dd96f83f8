' Stand-in (not the maker's code) for the ComponentOne print document and its preview control
' (namespaces C1.C1Preview and C1.Win.C1Preview), which can't be had here. Plain own code, written
' from this program's callers and holding only the members they use: C1PrintDocument lays the
' render objects out onto A4 pages (positions and sizes in millimetres) and draws the pages;
' C1PrintPreviewControl shows them, pages through them, prints them to the installed printer and
' saves them as PNG images.

Namespace C1.C1Preview

    Public Enum BreakEnum
        None
        Page
    End Enum

    ''' <summary>Page size, margins and units of the stand-in (A4, millimetres).</summary>
    Friend Module PreviewUnits
        ''' <summary>
        ''' Every document here gets the same A4 page, with a 15 mm left margin and 10 mm on the
        ''' other sides, so the body is 185 × 277 mm. In ComponentOne, C1PrintDocument takes its
        ''' paper size and margins from the page settings of its page layout, so they can be
        ''' changed.
        ''' </summary>
        Friend Const PageW As Single = 210, PageH As Single = 297
        Friend Const MarginL As Single = 15, MarginR As Single = 10, MarginT As Single = 10, MarginB As Single = 10
        Friend Const BodyW As Single = PageW - MarginL - MarginR, BodyH As Single = PageH - MarginT - MarginB
        ''' <summary>Drawing unit: 96-dpi pixels (fonts are sized in them), so many per millimetre.</summary>
        Friend Const Px As Single = 96.0F / 25.4F
        Friend ReadOnly DefaultFont As New Font("Arial", 10)
        Friend ReadOnly Measurer As Graphics = Graphics.FromImage(New Bitmap(1, 1))

        ''' <summary>A length as the callers give it: a number (mm) or a text such as "3mm", "1cm", "8pt", "0.5in".</summary>
        Friend Function ToMm(ByVal v As Object) As Single
            ' A bare number is read as millimetres in this stub. Only texts ending in mm, cm, in
            ' or pt parse here; anything else, such as "auto" or a percentage, makes Single.Parse
            ' throw. ComponentOne's length type also accepts "auto", percentages and expressions.
            If Not TypeOf v Is String Then Return CSng(v)
            Dim s As String = CStr(v).Trim().ToLowerInvariant()
            Dim f As Single = 1
            If s.EndsWith("cm") Then f = 10
            If s.EndsWith("in") Then f = 25.4F
            If s.EndsWith("pt") Then f = 25.4F / 72
            Return f * Single.Parse(s.TrimEnd("m"c, "c"c, "i"c, "n"c, "p"c, "t"c).Trim(), Globalization.CultureInfo.InvariantCulture)
        End Function
    End Module

    Public Class Spacing
        Friend TopMm As Single, BottomMm As Single
        Public Property Top As Object
            Get
                Return TopMm
            End Get
            Set(ByVal value As Object)
                TopMm = ToMm(value)
            End Set
        End Property
        Public Property Bottom As Object
            Get
                Return BottomMm
            End Get
            Set(ByVal value As Object)
                BottomMm = ToMm(value)
            End Set
        End Property
    End Class

    ''' <summary>Font and text colour not set here come from the enclosing area when the pages are laid out.</summary>
    Public Class Style
        Private ReadOnly mOwner As RenderObject
        Private mFont As Font
        Private mTextColor As Color = Color.Empty
        Public Property BackColor As Color = Color.Empty
        Public ReadOnly Property Spacing As New Spacing

        Friend Sub New(ByVal owner As RenderObject)
            mOwner = owner
        End Sub

        Public Property Font As Font
            Get
                If mFont IsNot Nothing Then Return mFont
                If mOwner.Parent IsNot Nothing Then Return mOwner.Parent.Style.Font
                Return DefaultFont
            End Get
            Set(ByVal value As Font)
                mFont = value
            End Set
        End Property

        Public Property TextColor As Color
            Get
                If Not mTextColor.IsEmpty Then Return mTextColor
                If mOwner.Parent IsNot Nothing Then Return mOwner.Parent.Style.TextColor
                Return Color.Black
            End Get
            Set(ByVal value As Color)
                mTextColor = value
            End Set
        End Property
    End Class

    Public MustInherit Class RenderObject
        Private mX As Double, mY As Double
        Friend HasXY As Boolean
        Friend Parent As RenderArea
        Public ReadOnly Property Style As Style

        Protected Sub New()
            Style = New Style(Me)
        End Sub

        ''' <summary>Millimetres from the left of the enclosing area; setting X or Y places the object instead of stacking it.</summary>
        Public Property X As Double
            Get
                Return mX
            End Get
            Set(ByVal value As Double)
                mX = value : HasXY = True
            End Set
        End Property

        Public Property Y As Double
            Get
                Return mY
            End Get
            Set(ByVal value As Double)
                mY = value : HasXY = True
            End Set
        End Property

        ''' <summary>Puts the object's drawing items at (left, top) mm of the document; returns its height in mm.</summary>
        Friend MustOverride Function Layout(ByVal pl As PageLayout, ByVal left As Single, ByVal top As Single, ByVal width As Single) As Single

        ''' <summary>Text item; a positioned text keeps to one line, a stacked one wraps at the area's width.</summary>
        Friend Function AddText(ByVal pl As PageLayout, ByVal s As String, ByVal fnt As Font, ByVal left As Single, ByVal top As Single, ByVal width As Single) As Single
            For Each nl As String In {vbCrLf, vbLf, vbCr}
                If s.EndsWith(nl) Then s = s.Substring(0, s.Length - nl.Length) : Exit For
            Next
            Dim wrap As Boolean = Not HasXY
            Dim sz As SizeF = If(wrap, Measurer.MeasureString(If(s = "", " ", s), fnt, CInt(Math.Max(width, 1) * Px)), Measurer.MeasureString(If(s = "", " ", s), fnt))
            Dim col As Color = Style.TextColor
            pl.Add(top, sz.Height / Px, Sub(g, dy)
                                            Using b As New SolidBrush(col)
                                                If wrap Then
                                                    g.DrawString(s, fnt, b, New RectangleF(left * Px, (top + dy) * Px, width * Px, sz.Height + 2))
                                                Else
                                                    g.DrawString(s, fnt, b, left * Px, (top + dy) * Px)
                                                End If
                                            End Using
                                        End Sub)
            Return sz.Height / Px
        End Function
    End Class

    Public Class RenderObjectCollection
        Inherits System.Collections.ObjectModel.Collection(Of RenderObject)
        Private ReadOnly mOwner As RenderArea

        Friend Sub New(ByVal owner As RenderArea)
            mOwner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As RenderObject)
            item.Parent = mOwner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    ''' <summary>Children with X or Y set are placed there; the others stack top to bottom.</summary>
    Public Class RenderArea
        Inherits RenderObject
        Public ReadOnly Property Children As RenderObjectCollection
        Public Property BreakBefore As BreakEnum = BreakEnum.None

        Public Sub New()
            Children = New RenderObjectCollection(Me)
        End Sub

        Friend Overrides Function Layout(ByVal pl As PageLayout, ByVal left As Single, ByVal top As Single, ByVal width As Single) As Single
            pl.Tops(Me) = top
            Dim band As PageBand = Nothing
            If Not Style.BackColor.IsEmpty Then
                band = New PageBand With {.X = left, .Y = top, .W = width, .Color = Style.BackColor}
                pl.Bands.Add(band)
            End If
            Dim cursor As Single = 0, bottom As Single = 0
            For Each c As RenderObject In Children
                If c.HasXY OrElse TypeOf c Is RenderLine Then
                    Dim h As Single = c.Layout(pl, left + CSng(c.X), top + CSng(c.Y), width - CSng(c.X))
                    bottom = Math.Max(bottom, CSng(c.Y) + h)
                Else
                    If TypeOf c Is RenderArea AndAlso DirectCast(c, RenderArea).BreakBefore = BreakEnum.Page Then pl.AddBreak(top + cursor)
                    cursor += c.Style.Spacing.TopMm
                    cursor += c.Layout(pl, left, top + cursor, width) + c.Style.Spacing.BottomMm
                    bottom = Math.Max(bottom, cursor)
                End If
            Next
            If band IsNot Nothing Then band.H = bottom
            Return bottom
        End Function
    End Class

    Public Class RenderText
        Inherits RenderObject
        Public Property Text As String

        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub

        Friend Overrides Function Layout(ByVal pl As PageLayout, ByVal left As Single, ByVal top As Single, ByVal width As Single) As Single
            Return AddText(pl, If(Text, ""), Style.Font, left, top, width)
        End Function
    End Class

    ''' <summary>Shows the text of the RTF, a paragraph a line, with each paragraph's size and boldness.</summary>
    Public Class RenderRichText
        Inherits RenderObject
        Private ReadOnly mRtf As String

        Public Sub New(ByVal rtf As String)
            mRtf = If(rtf, "")
        End Sub

        Friend Overrides Function Layout(ByVal pl As PageLayout, ByVal left As Single, ByVal top As Single, ByVal width As Single) As Single
            Dim h As Single = 0
            For Each p As Tuple(Of String, Single, Boolean) In Paragraphs(mRtf)
                ' Each paragraph keeps only its text, point size (fs is in half points, so fs24
                ' gives 12 pt) and boldness. Colours, italics, font faces, alignment and tables
                ' are dropped, unlike ComponentOne's RenderRichText, which lays out the RTF with
                ' its formatting.
                h += AddText(pl, p.Item1, New Font(Style.Font.FontFamily, p.Item2, If(p.Item3, FontStyle.Bold, FontStyle.Regular)), left, top + h, width)
            Next
            Return h
        End Function

        ''' <summary>Plain RTF reading: groups, control words (par, line, tab, b, fs, plain, u), \'hh, and skipped destinations.</summary>
        Friend Shared Function Paragraphs(ByVal rtf As String) As List(Of Tuple(Of String, Single, Boolean))
            Dim result As New List(Of Tuple(Of String, Single, Boolean))
            Dim stack As New Stack(Of Integer())
            Dim skip As Integer = 0, bold As Integer = 0, size As Integer = 24
            Dim line As New System.Text.StringBuilder
            Dim lineSize As Integer = -1, lineBold As Integer = 0
            Dim skipWords() As String = {"fonttbl", "colortbl", "stylesheet", "info", "pict", "header", "footer", "object", "themedata", "datastore", "latentstyles", "listtable", "listoverridetable", "rsidtbl", "generator", "xmlnstbl"}
            Dim put = Sub(s As String)
                          If skip <> 0 Then Exit Sub
                          If lineSize < 0 Then lineSize = size : lineBold = bold
                          line.Append(s)
                      End Sub
            Dim endLine = Sub()
                              result.Add(Tuple.Create(line.ToString(), If(lineSize < 0, size, lineSize) / 2.0F, If(lineSize < 0, bold, lineBold) <> 0))
                              line.Clear() : lineSize = -1
                          End Sub
            Dim i As Integer = 0
            While i < rtf.Length
                Dim c As Char = rtf(i)
                i += 1
                If c = "{"c Then
                    stack.Push(New Integer() {skip, bold, size})
                ElseIf c = "}"c Then
                    If stack.Count > 0 Then
                        Dim st() As Integer = stack.Pop()
                        skip = st(0) : bold = st(1) : size = st(2)
                    End If
                ElseIf c = ControlChars.Cr OrElse c = ControlChars.Lf Then
                ElseIf c <> "\"c Then
                    put(c)
                ElseIf i < rtf.Length AndAlso Char.IsLetter(rtf(i)) Then
                    Dim w0 As Integer = i
                    While i < rtf.Length AndAlso Char.IsLetter(rtf(i))
                        i += 1
                    End While
                    Dim word As String = rtf.Substring(w0, i - w0)
                    Dim p0 As Integer = i
                    If i < rtf.Length AndAlso rtf(i) = "-"c Then i += 1
                    While i < rtf.Length AndAlso Char.IsDigit(rtf(i))
                        i += 1
                    End While
                    Dim hasParam As Boolean = i > p0
                    Dim param As Integer = If(hasParam, CInt(rtf.Substring(p0, i - p0)), 1)
                    If i < rtf.Length AndAlso rtf(i) = " "c Then i += 1
                    Select Case word
                        Case "par", "line" : If skip = 0 Then endLine()
                        Case "tab" : put(vbTab)
                        Case "b" : bold = If(hasParam AndAlso param = 0, 0, 1)
                        Case "fs" : size = param
                        Case "plain" : bold = 0 : size = 24
                        Case "u"
                            put(ChrW(If(param < 0, param + 65536, param)))
                            If i < rtf.Length AndAlso rtf(i) = "\"c AndAlso i + 1 < rtf.Length AndAlso rtf(i + 1) = "'"c Then i += 4 Else If i < rtf.Length Then i += 1
                        Case Else
                            If Array.IndexOf(skipWords, word) >= 0 Then skip = 1
                    End Select
                ElseIf i < rtf.Length Then
                    c = rtf(i)
                    i += 1
                    If c = "'"c AndAlso i + 2 <= rtf.Length Then
                        put(ChrW(Convert.ToInt32(rtf.Substring(i, 2), 16)))
                        i += 2
                    ElseIf c = "*"c Then
                        skip = 1
                    ElseIf c = "~"c Then
                        put(" ")
                    ElseIf c = "\"c OrElse c = "{"c OrElse c = "}"c Then
                        put(c)
                    End If
                End If
            End While
            If line.Length > 0 Then endLine()
            Return result
        End Function
    End Class

    Public Class LineDef
        Friend ReadOnly WidthMm As Single
        Friend ReadOnly Color As Color

        Public Sub New(ByVal width As Object, ByVal color As Color)
            WidthMm = ToMm(width)
            Me.Color = color
        End Sub
    End Class

    ''' <summary>A line between two points given in mm inside its area.</summary>
    Public Class RenderLine
        Inherits RenderObject
        Private ReadOnly mX1, mY1, mX2, mY2 As Single
        Private ReadOnly mLine As LineDef

        Public Sub New(ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single, ByVal lineDef As LineDef)
            mX1 = x1 : mY1 = y1 : mX2 = x2 : mY2 = y2 : mLine = lineDef
        End Sub

        Friend Overrides Function Layout(ByVal pl As PageLayout, ByVal left As Single, ByVal top As Single, ByVal width As Single) As Single
            Dim t As Single = top + Math.Min(mY1, mY2)
            pl.Add(t, Math.Abs(mY2 - mY1), Sub(g, dy)
                                               Using p As New Pen(mLine.Color, mLine.WidthMm * Px)
                                                   g.DrawLine(p, (left + mX1) * Px, (top + mY1 + dy) * Px, (left + mX2) * Px, (top + mY2 + dy) * Px)
                                               End Using
                                           End Sub)
            Return Math.Max(mY1, mY2) + mLine.WidthMm / 2
        End Function
    End Class

    ''' <summary>
    ''' Graphics is a real Graphics on a transparent bitmap of the body's width; the caller sets its
    ''' PageUnit and draws. The part drawn on (down to its lowest mark) is placed in the document.
    ''' </summary>
    Public Class RenderGraphics
        Inherits RenderObject
        Private Const Zoom As Single = 2
        Private ReadOnly mBitmap As Bitmap
        Public ReadOnly Property Graphics As Graphics

        Public Sub New()
            ' The drawing is kept as a raster bitmap at twice 96 dpi (1398 × 2094 pixels for the
            ' 185 × 277 mm body). Anything drawn beyond the body is lost, and the height given to
            ' the object runs only down to the lowest non-transparent pixel. ComponentOne's
            ' RenderGraphics records the drawing as a metafile, so it stays vector.
            mBitmap = New Bitmap(CInt(BodyW * Px * Zoom), CInt(BodyH * Px * Zoom))
            Graphics = Graphics.FromImage(mBitmap)
            Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Graphics.TextRenderingHint = Text.TextRenderingHint.AntiAlias
            Graphics.ScaleTransform(Zoom, Zoom)
        End Sub

        Friend Sub Free()
            Graphics.Dispose()
            mBitmap.Dispose()
        End Sub

        Friend Overrides Function Layout(ByVal pl As PageLayout, ByVal left As Single, ByVal top As Single, ByVal width As Single) As Single
            Graphics.Flush()
            Dim used As Integer = UsedRows()
            Dim h As Single = used / (Px * Zoom)
            pl.Add(top, h, Sub(g, dy) g.DrawImage(mBitmap, New RectangleF(left * Px, (top + dy) * Px, mBitmap.Width / Zoom, used / Zoom),
                                                 New RectangleF(0, 0, mBitmap.Width, used), GraphicsUnit.Pixel))
            Return h
        End Function

        ''' <summary>Rows from the top down to the lowest one with anything drawn on it.</summary>
        Private Function UsedRows() As Integer
            Dim r As New Rectangle(0, 0, mBitmap.Width, mBitmap.Height)
            Dim bd As Imaging.BitmapData = mBitmap.LockBits(r, Imaging.ImageLockMode.ReadOnly, Imaging.PixelFormat.Format32bppArgb)
            Dim bytes(bd.Stride * bd.Height - 1) As Byte
            Runtime.InteropServices.Marshal.Copy(bd.Scan0, bytes, 0, bytes.Length)
            mBitmap.UnlockBits(bd)
            For row As Integer = mBitmap.Height - 1 To 0 Step -1
                For i As Integer = row * bd.Stride + 3 To row * bd.Stride + mBitmap.Width * 4 - 1 Step 4
                    If bytes(i) <> 0 Then Return row + 1
                Next
            Next
            Return 0
        End Function
    End Class

    Public Class OutlineNode
        Public ReadOnly Property Text As String
        Public ReadOnly Property Target As RenderObject

        Friend Sub New(ByVal text As String, ByVal target As RenderObject)
            Me.Text = text
            Me.Target = target
        End Sub
    End Class

    Public Class OutlineNodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of OutlineNode)

        Public Overloads Sub Add(ByVal text As String, ByVal target As RenderObject)
            Add(New OutlineNode(text, target))
        End Sub
    End Class

    ''' <summary>Drawing items and background bands of a laid-out document, and where its pages start.</summary>
    Friend Class PageLayout
        Friend Class Item
            Friend Y As Single, H As Single, Seq As Integer, Page As Integer, IsBreak As Boolean
            Friend Draw As Action(Of Graphics, Single)
        End Class

        Friend ReadOnly Items As New List(Of Item)
        Friend ReadOnly Bands As New List(Of PageBand)
        Friend ReadOnly Tops As New Dictionary(Of RenderObject, Single)
        ''' <summary>Document position (mm) at which each page starts.</summary>
        Friend ReadOnly Starts As New List(Of Single) From {0}

        Friend Sub Add(ByVal y As Single, ByVal h As Single, ByVal draw As Action(Of Graphics, Single))
            Items.Add(New Item With {.Y = y, .H = h, .Draw = draw, .Seq = Items.Count})
        End Sub

        Friend Sub AddBreak(ByVal y As Single)
            Items.Add(New Item With {.Y = y, .IsBreak = True, .Seq = Items.Count})
        End Sub

        ''' <summary>An item that would pass the body's bottom starts a new page, and so does a page break once the page holds anything.</summary>
        Friend Sub Paginate()
            Items.Sort(Function(a, b) If(a.Y <> b.Y, a.Y.CompareTo(b.Y), a.Seq.CompareTo(b.Seq)))
            Dim used As Boolean = False
            For Each it As Item In Items
                If it.IsBreak Then
                    If used Then Starts.Add(it.Y) : used = False
                    Continue For
                End If
                ' An item is never split across pages. It moves whole to a new page once it would
                ' end more than 277 mm below the page's start. An item taller than the body stays
                ' on one page and runs past its bottom, while ComponentOne can continue a long
                ' text on the next page.
                If used AndAlso it.Y - Starts(Starts.Count - 1) + it.H > BodyH + 0.01 Then Starts.Add(it.Y)
                it.Page = Starts.Count - 1
                used = True
            Next
        End Sub

        Friend Function PageAt(ByVal y As Single) As Integer
            Dim p As Integer = 0
            While p + 1 < Starts.Count AndAlso Starts(p + 1) <= y
                p += 1
            End While
            Return p
        End Function

        ''' <summary>Draws page p in 96-dpi pixels with the body's top left at the origin.</summary>
        Friend Sub DrawPage(ByVal g As Graphics, ByVal p As Integer)
            Dim s As Single = Starts(p)
            Dim e As Single = If(p + 1 < Starts.Count, Starts(p + 1), Single.MaxValue)
            For Each b As PageBand In Bands
                Dim y1 As Single = Math.Max(b.Y, s) - s, y2 As Single = Math.Min(Math.Min(b.Y + b.H, e) - s, BodyH)
                If y2 > y1 Then
                    Using br As New SolidBrush(b.Color)
                        g.FillRectangle(br, b.X * Px, y1 * Px, b.W * Px, (y2 - y1) * Px)
                    End Using
                End If
            Next
            For Each it As Item In Items
                If Not it.IsBreak AndAlso it.Page = p Then it.Draw(g, -s)
            Next
        End Sub
    End Class

    Friend Class PageBand
        Friend X As Single, Y As Single, W As Single, H As Single, Color As Color
    End Class

    Public Class C1PrintDocument
        Inherits System.ComponentModel.Component

        ''' <summary>Raised by Reflow on the emptied document: the handler adds the document's content.</summary>
        Public Event BuildDocument As EventHandler
        Friend Event PagesChanged As EventHandler
        Public ReadOnly Property Body As New RenderArea
        Public ReadOnly Property Outlines As New OutlineNodeCollection
        Private mLayout As New PageLayout

        ''' <summary>Builds the document anew (BuildDocument) and lays it out onto pages.</summary>
        Public Sub Reflow()
            Free(Body)
            Body.Children.Clear()
            Outlines.Clear()
            RaiseEvent BuildDocument(Me, EventArgs.Empty)
            mLayout = New PageLayout
            Body.Layout(mLayout, 0, 0, BodyW)
            mLayout.Paginate()
            RaiseEvent PagesChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub Free(ByVal ro As RenderObject)
            If TypeOf ro Is RenderGraphics Then DirectCast(ro, RenderGraphics).Free()
            If TypeOf ro Is RenderArea Then
                For Each c As RenderObject In DirectCast(ro, RenderArea).Children
                    Free(c)
                Next
            End If
        End Sub

        Friend ReadOnly Property PageCount As Integer
            Get
                Return If(mLayout.Items.Count = 0, 0, mLayout.Starts.Count)
            End Get
        End Property

        Friend Function PageOf(ByVal ro As RenderObject) As Integer
            Return If(mLayout.Tops.ContainsKey(ro), mLayout.PageAt(mLayout.Tops(ro)), 0)
        End Function

        ''' <summary>Page p (from 0) as a bitmap, zoom times 96 dpi.</summary>
        Friend Function RenderPage(ByVal p As Integer, ByVal zoom As Single) As Bitmap
            Dim bmp As New Bitmap(CInt(PageW * Px * zoom), CInt(PageH * Px * zoom))
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                g.TextRenderingHint = Text.TextRenderingHint.AntiAlias
                g.ScaleTransform(zoom, zoom)
                g.TranslateTransform(MarginL * Px, MarginT * Px)
                mLayout.DrawPage(g, p)
            End Using
            bmp.SetResolution(96 * zoom, 96 * zoom)
            Return bmp
        End Function
    End Class

End Namespace

Namespace C1.Win.C1Preview

    Public Class PreviewFileToolBar
        ''' <summary>
        ''' Print is the only file button in this stub. ComponentOne's file toolbar also has open,
        ''' save, page setup and further buttons. Here the separate Save button follows Print's
        ''' Available setting.
        ''' </summary>
        Public ReadOnly Property Print As New ToolStripButton("Print")
    End Class

    Public Class PreviewToolBars
        Public ReadOnly Property File As New PreviewFileToolBar
    End Class

    ''' <summary>Shows the document's pages one at a time (scroll within a page, page with the arrows), prints and saves them.</summary>
    Public Class C1PrintPreviewControl
        Inherits UserControl

        Public ReadOnly Property ToolBars As New PreviewToolBars
        Private WithEvents mDocument As C1.C1Preview.C1PrintDocument
        Private WithEvents mPrint As ToolStripButton
        Private WithEvents mSave As New ToolStripButton("Save")
        Private WithEvents mPrev As New ToolStripButton("<")
        Private WithEvents mNext As New ToolStripButton(">")
        Private ReadOnly mPageLabel As New ToolStripLabel
        Private WithEvents mGoTo As New ToolStripComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 160}
        Private WithEvents mView As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = Color.DimGray}
        Private ReadOnly mPage As New PictureBox With {.SizeMode = PictureBoxSizeMode.StretchImage, .BackColor = Color.White}
        Private mIndex As Integer

        Public Sub New()
            mPrint = ToolBars.File.Print
            Dim strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
            strip.Items.AddRange(New ToolStripItem() {mPrint, mSave, New ToolStripSeparator, mPrev, mPageLabel, mNext, New ToolStripSeparator, New ToolStripLabel("Go to:"), mGoTo})
            mView.Controls.Add(mPage)
            Controls.Add(mView)
            Controls.Add(strip)
            ShowPage()
        End Sub

        Public Property Document As C1.C1Preview.C1PrintDocument
            Get
                Return mDocument
            End Get
            Set(ByVal value As C1.C1Preview.C1PrintDocument)
                mDocument = value
                ShowPage()
            End Set
        End Property

        Private ReadOnly Property PageCount As Integer
            Get
                Return If(mDocument Is Nothing, 0, mDocument.PageCount)
            End Get
        End Property

        Private Sub mDocument_PagesChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mDocument.PagesChanged
            mGoTo.Items.Clear()
            For Each o As C1.C1Preview.OutlineNode In mDocument.Outlines
                mGoTo.Items.Add(o.Text)
            Next
            ShowPage()
        End Sub

        Private Sub ShowPage()
            mIndex = Math.Max(0, Math.Min(mIndex, PageCount - 1))
            mPageLabel.Text = If(PageCount = 0, "no pages", "Page " & (mIndex + 1) & " / " & PageCount)
            mPrev.Enabled = mIndex > 0
            mNext.Enabled = mIndex < PageCount - 1
            mSave.Enabled = PageCount > 0
            ' Saving the pages is a way of printing them: it is there only when printing is.
            mSave.Available = mPrint.Available
            mPrint.Enabled = PageCount > 0
            Dim old As Image = mPage.Image
            ' Pages are shown one at a time, each drawn at a fixed 1.5 × 96 dpi and then stretched
            ' to the view's width. ComponentOne's preview control has zoom settings and views of
            ' several pages.
            mPage.Image = If(PageCount = 0, Nothing, mDocument.RenderPage(mIndex, 1.5F))
            If old IsNot Nothing Then old.Dispose()
            FitPage()
            mView.AutoScrollPosition = New Point(0, 0)
        End Sub

        ''' <summary>The page fills the view's width, keeping A4's proportions.</summary>
        Private Sub FitPage()
            Dim w As Integer = Math.Max(50, mView.ClientSize.Width - SystemInformation.VerticalScrollBarWidth - 16)
            mPage.Bounds = New Rectangle(8 + mView.AutoScrollPosition.X, 8 + mView.AutoScrollPosition.Y, w, CInt(w * C1.C1Preview.PreviewUnits.PageH / C1.C1Preview.PreviewUnits.PageW))
            mView.AutoScrollMinSize = New Size(w + 16, mPage.Height + 16)
        End Sub

        Private Sub mView_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles mView.Resize
            FitPage()
        End Sub

        Private Sub mPrev_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mPrev.Click
            mIndex -= 1 : ShowPage()
        End Sub

        Private Sub mNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mNext.Click
            mIndex += 1 : ShowPage()
        End Sub

        Private Sub mGoTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles mGoTo.SelectedIndexChanged
            If mGoTo.SelectedIndex < 0 Then Exit Sub
            mIndex = mDocument.PageOf(mDocument.Outlines(mGoTo.SelectedIndex).Target)
            ShowPage()
        End Sub

        ''' <summary>Prints every page, each filling the paper, on the printer chosen in the print dialog.</summary>
        Private Sub mPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mPrint.Click
            Using pd As New System.Drawing.Printing.PrintDocument, dlg As New PrintDialog
                pd.DocumentName = If(FindForm() Is Nothing, "Report", FindForm().Text)
                dlg.Document = pd
                If dlg.ShowDialog(FindForm()) <> DialogResult.OK Then Exit Sub
                Dim n As Integer = 0
                AddHandler pd.PrintPage, Sub(s As Object, pe As System.Drawing.Printing.PrintPageEventArgs)
                                             ' Each printed page is a bitmap drawn at 3 × 96 = 288
                                             ' dpi and stretched over the whole paper, hard
                                             ' margins included. On paper that is not A4, the page
                                             ' is therefore scaled unevenly.
                                             Using bmp As Bitmap = mDocument.RenderPage(n, 3)
                                                 pe.Graphics.DrawImage(bmp, New RectangleF(-pe.PageSettings.HardMarginX, -pe.PageSettings.HardMarginY, pe.PageBounds.Width, pe.PageBounds.Height))
                                             End Using
                                             n += 1
                                             pe.HasMorePages = n < PageCount
                                         End Sub
                pd.Print()
            End Using
        End Sub

        ''' <summary>Saves the pages as PNG images: name.png, or name_1.png, name_2.png, ... for several pages.</summary>
        Private Sub mSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mSave.Click
            If Not mPrint.Available Then Exit Sub
            Using dlg As New SaveFileDialog With {.Filter = "PNG image (*.png)|*.png", .FileName = "Report.png"}
                If dlg.ShowDialog(FindForm()) <> DialogResult.OK Then Exit Sub
                ' Saving writes one PNG per page, rendered at 2 × 96 dpi. For three pages chosen
                ' as "Report.png", this gives Report_1.png, Report_2.png and Report_3.png.
                ' ComponentOne's preview saves and exports documents in its own and other document
                ' formats.
                Dim stem As String = IO.Path.Combine(IO.Path.GetDirectoryName(dlg.FileName), IO.Path.GetFileNameWithoutExtension(dlg.FileName))
                For p As Integer = 0 To PageCount - 1
                    Using bmp As Bitmap = mDocument.RenderPage(p, 2)
                        bmp.Save(If(PageCount = 1, stem & ".png", stem & "_" & (p + 1) & ".png"), Imaging.ImageFormat.Png)
                    End Using
                Next
            End Using
        End Sub
    End Class

End Namespace
