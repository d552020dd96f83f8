Public Class Msg2
    ''' <summary>
    ''' Sets the text of the message sticker; F_ shows and hides it.
    ''' </summary>
    Public Sub p(ByVal Text As String)
        TextBox1.Text = Text
        TextBox1.Select(0, 0)
    End Sub

    Private Sub B_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Close.Click
        Me.Visible = False
    End Sub
End Class
