' Stand-in (not the original library): a tooltip component for the program's forms, written
' from their calls. It shows the text as the control's tooltip through a Windows Forms ToolTip;
' the text's small HTML is reduced to plain lines: "<br>" (any case) breaks the line, the line
' breaks written after it in the source are dropped, other tags such as <b> and <u> are left out.
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace C1.Win.C1SuperTooltip

    Public Class C1SuperTooltipBase
        Inherits Component

        Private ReadOnly Tip As New ToolTip
        Private _Font As Font = SystemFonts.DefaultFont

        Public Sub New()
            ' Drawn here so that Font and RightToLeft count.
            Tip.OwnerDraw = True
            AddHandler Tip.Popup, AddressOf Tip_Popup
            AddHandler Tip.Draw, AddressOf Tip_Draw
        End Sub

        Public Property Font As Font
            Get
                Return _Font
            End Get
            Set(value As Font)
                _Font = If(value, SystemFonts.DefaultFont)
            End Set
        End Property

        Public Property RightToLeft As RightToLeft = RightToLeft.No

        Public Property ShowAlways As Boolean
            Get
                Return Tip.ShowAlways
            End Get
            Set(value As Boolean)
                Tip.ShowAlways = value
            End Set
        End Property

        ''' <summary>Milliseconds the tip stays up.</summary>
        Public Property AutoPopDelay As Integer
            Get
                Return Tip.AutoPopDelay
            End Get
            Set(value As Integer)
                Tip.AutoPopDelay = value
            End Set
        End Property

        Public Sub SetToolTip(control As Control, text As String)
            Tip.SetToolTip(control, PlainText(text))
        End Sub

        ''' <summary>The tooltip markup as plain text lines.</summary>
        Friend Shared Function PlainText(text As String) As String
            If String.IsNullOrEmpty(text) Then Return ""
            Dim s As String = text.Replace(vbCr, "").Replace(vbLf, "")
            s = Regex.Replace(s, "<br\s*/?>", vbCrLf, RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "</?[a-zA-Z][^<>]*>", "")
            Return s.Replace("&lt;", "<").Replace("&gt;", ">").Replace("&amp;", "&")
        End Function

        Private Function Format() As TextFormatFlags
            Return If(RightToLeft = RightToLeft.Yes, TextFormatFlags.Right Or TextFormatFlags.RightToLeft, TextFormatFlags.Left)
        End Function

        Private Sub Tip_Popup(sender As Object, e As PopupEventArgs)
            If e.AssociatedControl Is Nothing Then Return
            Dim text As String = Tip.GetToolTip(e.AssociatedControl)
            Dim sz As Size = TextRenderer.MeasureText(text, _Font, Size.Empty, Format())
            e.ToolTipSize = New Size(sz.Width + 8, sz.Height + 6)
        End Sub

        Private Sub Tip_Draw(sender As Object, e As DrawToolTipEventArgs)
            e.DrawBackground()
            e.DrawBorder()
            Dim r As Rectangle = e.Bounds
            r.Inflate(-4, -3)
            TextRenderer.DrawText(e.Graphics, e.ToolTipText, _Font, r, SystemColors.InfoText, Format())
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class C1SuperTooltip
        Inherits C1SuperTooltipBase

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub
    End Class

End Namespace
