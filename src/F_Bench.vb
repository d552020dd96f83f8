''' <summary>
''' A form that times three 5,000,000-pass loops using DateTime.Now stamps, then shows each loop's
''' elapsed milliseconds in Label1 to Label3. The loops run a plain increment, then the increment
''' plus CSng(F_SM.SM_nFAIL()), then the increment plus reading F_SM.nFAIL. Other buttons clear the
''' labels or toggle Label6 and M_Var_BT.AA together.
''' </summary>
Public Class F_Bench
    Private Sub B_Start1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Start1.Click
        Dim i As Long
        Dim a As Long
        Dim lAnz As Long
        lAnz = 5000000
        a = 0
        Dim b1 As Date
        Dim b2 As Date
        Dim b3 As Date
        Dim b4 As Date
        ' The stamps b1 to b4 bracket the loops, so each label shows the gap between two
        ' consecutive stamps.
        b1 = DateTime.Now

        For i = 1 To lAnz
            a = a + 1

        Next
        a = 0
        b2 = DateTime.Now
        For i = 1 To lAnz
            a = a + 1
            Dim c As Single = CSng(F_SM.SM_nFAIL())
        Next
        a = 0
        b3 = DateTime.Now
        For i = 1 To lAnz
            a = a + 1
            Dim c As Single = F_SM.nFAIL
        Next
        a = 0
        b4 = DateTime.Now
        Dim ts As TimeSpan = New TimeSpan(b2.Ticks - b1.Ticks)
        Label1.Text = ts.TotalMilliseconds

        Dim ts2 As TimeSpan = New TimeSpan(b3.Ticks - b2.Ticks)
        Label2.Text = ts2.TotalMilliseconds

        Dim ts3 As TimeSpan = New TimeSpan(b4.Ticks - b3.Ticks)
        Label3.Text = ts3.TotalMilliseconds

    End Sub

    Private Sub B_Start2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Start2.Click
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only Coral counts as off, so any other colour, Lime included, switches back to Coral and
        ' clears AA.
        If Label6.BackColor = Color.Coral Then
            Label6.BackColor = Color.Lime
            M_Var_BT.AA = "SendXbytesY"
        Else
            Label6.BackColor = Color.Coral
            M_Var_BT.AA = ""
        End If

    End Sub
End Class
