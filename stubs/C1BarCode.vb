' Stand-in (not the original library): the bar code control of the test screen (F_TE), written
' from its calls there. It shows the symbol of its Text in the chosen code type; the encoding
' is done by the ZXing.Net package, this control only draws the modules, scaled to fit inside
' the quiet zone (pixels on each side).

Namespace C1.BarCode

    ''' <summary>
    ''' Only QR Code and Data Matrix exist in this enumeration. The library's CodeType also lists
    ''' linear symbologies such as Code 39 and Code 128, which code here cannot select.
    ''' </summary>
    Public Enum CodeType
        QRCode = 0
        DataMatrix = 1
    End Enum

End Namespace

Namespace C1.Win.BarCode

    ''' <summary>Free margin around the symbol, in pixels.</summary>
    Public Class QuietZone
        Private ReadOnly Owner As Control
        Private _Top, _Right, _Bottom, _Left As Double

        Friend Sub New(owner As Control)
            Me.Owner = owner
        End Sub

        Public Property Top As Double
            Get
                Return _Top
            End Get
            Set(value As Double)
                _Top = value : Owner.Invalidate()
            End Set
        End Property
        Public Property Right As Double
            Get
                Return _Right
            End Get
            Set(value As Double)
                _Right = value : Owner.Invalidate()
            End Set
        End Property
        Public Property Bottom As Double
            Get
                Return _Bottom
            End Get
            Set(value As Double)
                _Bottom = value : Owner.Invalidate()
            End Set
        End Property
        Public Property Left As Double
            Get
                Return _Left
            End Get
            Set(value As Double)
                _Left = value : Owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class C1BarCode
        Inherits Control

        Private _CodeType As C1.BarCode.CodeType = C1.BarCode.CodeType.QRCode
        Private Matrix As ZXing.Common.BitMatrix
        Private EncodeError As String = ""
        Public ReadOnly Property QuietZone As QuietZone

        Public Sub New()
            QuietZone = New QuietZone(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
            BackColor = Color.White
            ForeColor = Color.Black
        End Sub

        Public Property CodeType As C1.BarCode.CodeType
            Get
                Return _CodeType
            End Get
            Set(value As C1.BarCode.CodeType)
                _CodeType = value : Encode()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Encode()
        End Sub

        Private Sub Encode()
            Matrix = Nothing : EncodeError = ""
            If Not String.IsNullOrEmpty(Text) Then
                Dim hints As New Dictionary(Of ZXing.EncodeHintType, Object) From {{ZXing.EncodeHintType.MARGIN, 0}}
                Dim format As ZXing.BarcodeFormat = If(_CodeType = C1.BarCode.CodeType.DataMatrix, ZXing.BarcodeFormat.DATA_MATRIX, ZXing.BarcodeFormat.QR_CODE)
                Try
                    Matrix = New ZXing.MultiFormatWriter().encode(Text, format, 0, 0, hints)
                Catch ex As Exception
                    EncodeError = ex.Message
                End Try
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim area As New RectangleF(CSng(QuietZone.Left), CSng(QuietZone.Top),
                                       CSng(Width - QuietZone.Left - QuietZone.Right), CSng(Height - QuietZone.Top - QuietZone.Bottom))
            If EncodeError.Length > 0 Then
                TextRenderer.DrawText(e.Graphics, EncodeError, Font, Rectangle.Round(area), ForeColor, TextFormatFlags.WordBreak)
            End If
            If Matrix Is Nothing OrElse area.Width <= 0 OrElse area.Height <= 0 Then Return
            ' Whole pixels per module where there is room, so the modules stay sharp.
            Dim m As Single = Math.Min(area.Width / Matrix.Width, area.Height / Matrix.Height)
            If m >= 1 Then m = CSng(Math.Floor(m))
            Dim x0 As Single = area.X + (area.Width - m * Matrix.Width) / 2
            Dim y0 As Single = area.Y + (area.Height - m * Matrix.Height) / 2
            Using br As New SolidBrush(ForeColor)
                For y As Integer = 0 To Matrix.Height - 1
                    For x As Integer = 0 To Matrix.Width - 1
                        If Matrix(x, y) Then e.Graphics.FillRectangle(br, x0 + x * m, y0 + y * m, m, m)
                    Next
                Next
            End Using
        End Sub
    End Class

End Namespace
