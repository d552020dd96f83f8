''' <summary>
''' The input monitor F_Check_IM: one timer tick's records in RX2, as DataCom leaves them, shown by
''' DO_ButtonControl on the heads' gauges and lamps.
''' </summary>
Public Class InputMonitorTests

    Private Sub Tick(f As F_Check_IM, ParamArray records() As Byte)
        Array.Copy(records, RX2, records.Length)
        RX2ind = CByte(records.Length)
        f.DO_ButtonControl()
    End Sub

    <Fact>
    Public Sub AnsweringHeadsShowTheirInputAndSilentHeadsGoOff()
        Using f As New F_Check_IM
            f.Show()
            Application.DoEvents() ' Shown builds the arrays

            ' Head 1 answers once, then stays silent for four ticks while heads 3 and 7 answer.
            Tick(f, 1, &H3, &H0, 99, &HD, 0)
            For n As Integer = 1 To 4
                ' Head 3: liter-pulse nibble 5 with pressure &H234, key 200, liter sensor and cup up.
                ' Head 7: pressure &HFFF, key 40, bulb pressure.
                Tick(f, 3, &H52, &H34, 200, &H9, 0, 7, &HFF, &HFF, 40, &H4, 0)
            Next

            Assert.Equal(200.0, f.C1LinearGauge03.Value)
            Assert.Equal(564.0, f.C1LinearGauge23.Value)
            Assert.Equal({Color.Green, Color.Brown, Color.Transparent, Color.Blue},
                         {f.Label03.BackColor, f.L_OL_03.BackColor, f.L_OM_03.BackColor, f.L_OR_03.BackColor})
            Assert.Equal(40.0, f.C1LinearGauge07.Value)
            Assert.Equal(4095.0, f.C1LinearGauge27.Value)
            Assert.Equal({Color.Green, Color.Transparent, Color.Green, Color.Transparent},
                         {f.Label07.BackColor, f.L_OL_07.BackColor, f.L_OM_07.BackColor, f.L_OR_07.BackColor})

            ' Head 1 is off again: lamp, gauges and switch lamps.
            Assert.Equal({0.0, 0.0}, {f.C1LinearGauge01.Value, f.C1LinearGauge21.Value})
            Assert.Equal({SystemColors.Control, Color.Transparent, Color.Transparent, Color.Transparent},
                         {f.Label01.BackColor, f.L_OL_01.BackColor, f.L_OM_01.BackColor, f.L_OR_01.BackColor})
            Assert.Equal(SystemColors.Control, f.Label12.BackColor)
        End Using
    End Sub

End Class
