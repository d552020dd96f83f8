''' <summary>
''' Speed of the short-timer cycle: F_ Timer1 calls Reg after each cycle (ZyklusStart to ZyklusEnd).
''' RL_MSpZ shows the milliseconds of the last cycle. Each second the count of that second's cycles
''' goes into SS0 (the older counts move on towards SS9), and RL_MpS shows the average of these
''' counts.
''' </summary>
Public Class C_SC
    Private ReadOnly PerSecond(9) As Integer    ' cycles of the last ten seconds, 0 the latest
    Private Seconds As Integer = 0              ' seconds counted so far, at most 10
    Private Cycles As Integer = 0               ' cycles of the running second
    Private SecondStart As Date = Now

    Public Sub Reg()
        Cycles += 1
        F_.RL_MSpZ.Text = ZyklusEnd.Subtract(ZyklusStart).TotalMilliseconds.ToString("0.0")
        If ZyklusEnd.Subtract(SecondStart).TotalSeconds < 1 Then Return
        SecondStart = ZyklusEnd
        Array.Copy(PerSecond, 0, PerSecond, 1, 9)
        PerSecond(0) = Cycles
        Cycles = 0
        Seconds = Math.Min(Seconds + 1, 10)
        Dim SS() As Label = {F_.SS0, F_.SS1, F_.SS2, F_.SS3, F_.SS4, F_.SS5, F_.SS6, F_.SS7, F_.SS8, F_.SS9}
        For i As Integer = 0 To 9
            SS(i).Text = PerSecond(i).ToString
        Next
        F_.RL_MpS.Text = (PerSecond.Sum() / Seconds).ToString("0.0")
    End Sub
End Class
