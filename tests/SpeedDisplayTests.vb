''' <summary>
''' The speed display of the main window: F_ Timer1's cycles, counted by C_SC, in the status bar's
''' two speed labels and in Panel3 (Help > Trace Speed).
''' </summary>
Public Class SpeedDisplayTests
    <Fact>
    Public Sub TimerCycles_ShowTheirTime_EachSecondsCount_AndTheAverage()
        TestEnv.Init()
        oSC = New C_SC ' as F_ Load
        With My.Forms.F_
            .Timer1.Start()
            Dim t As Date = Date.Now
            While Date.Now.Subtract(t).TotalSeconds < 2.5
                Application.DoEvents()
                Threading.Thread.Sleep(5)
            End While
            .Timer1.Stop()
            ' Two seconds counted, the latest on top (a cycle takes 50 ms and more); the others none yet.
            Dim counts() As Integer = (From l In { .SS0, .SS1, .SS2, .SS9} Select CInt(l.Text)).ToArray()
            Assert.InRange(counts(0), 2, 25)
            Assert.InRange(counts(1), 2, 25)
            Assert.Equal({0, 0}, {counts(2), counts(3)})
            Assert.Equal(((counts(0) + counts(1)) / 2).ToString("0.0"), .RL_MpS.Text)
            Assert.InRange(CDbl(.RL_MSpZ.Text), 0, 1000)
        End With
    End Sub
End Class
