Public Class Msg1
    ''' <summary>
    ''' Shows the text and hides the window again after ms milliseconds.
    ''' </summary>
    Public Sub T(ByVal Text As String, ByVal ms As Integer)
        L_Text.Text = Text
        Me.Visible = True
        Timer1.Stop()
        Timer1.Interval = ms
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Me.Visible = False
    End Sub
End Class
