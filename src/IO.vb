Public Class F_IO
    Public TB As TextBox()
    Public L As Label()
    Private Sub I_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centres the form horizontally and puts its bottom at the bottom of the primary screen's
        ' working area.
        Me.Location = New Point((Screen.PrimaryScreen.WorkingArea.Width / 2) _
                    - (Me.Size.Width / 2), Screen.PrimaryScreen.WorkingArea.Height - Me.Size.Height)
        TB = New TextBox() {TB_0, TB_1, TB_2, TB_3, TB_4, TB_5, TB_6, TB_7}
        L = New Label() {L_0, L_1, L_2, L_3, L_4, L_5, L_6, L_7}
    End Sub
    Public Overloads Sub T(ByVal Zeile As Short, ByVal Text As String)
        ' Showing the form before indexing makes a first call run Load, which fills TB and L.
        Me.Visible = True
        TB(Zeile).Text = Text
    End Sub
    Public Overloads Sub P(ByVal Zeile As Short, ByVal Text As String)
        Me.Visible = True
        L(Zeile).Text = Text
    End Sub
    Public Function I(ByVal Zeile)
        Me.Visible = True
        Return TB(Zeile).Text
    End Function
    Public Function Iv(ByVal Zeile)
        Me.Visible = True
        ' Val reads the leading number, so "12abc" gives 12 and empty text gives 0.
        Return Val(TB(Zeile).Text)
    End Function
    Private Sub TB_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_0.TextChanged, TB_1.TextChanged, TB_2.TextChanged, TB_3.TextChanged, TB_4.TextChanged, TB_5.TextChanged, TB_6.TextChanged, TB_7.TextChanged

    End Sub
End Class
