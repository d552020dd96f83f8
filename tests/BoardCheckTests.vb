''' <summary>
''' The board check F_BC1A: a frame for each head address, filled by Do_CheckAll from the 8-byte
''' replies (address, six data bytes, checksum) that DataCom hands over.
''' </summary>
Public Class BoardCheckTests
    <Fact>
    Public Sub AnsweringHeadIsShown_AndOnlyASingleMachineMayTakeAnAddress()
        TestEnv.Init()
        Dim f As F_BC1A = My.Forms.F_BC1A
        f.Show()
        Try
            ' Head 3: pressure &H234, key 200, liter switch on.
            Dim r() As Byte = {3, &H12, &H34, 200, 1, 100, 50, 0}
            r(7) = aByte2CS(r, 1, 6)
            Array.Copy(r, RX2, 8)
            RX2ind = 8
            DataCom()
            Assert.Equal({False, True, False}, (From i In {1, 2, 3} Select f.frm(i).GroupBoxAI.Visible).ToArray())
            Assert.Equal({"013.8", "078.1", "Liter-Puls: 1"}, {f.frm(2).L_ADW1.Text, f.frm(2).L_ADW4.Text, f.frm(2).LDI_LP.Text})
            Assert.Equal("OK, you can select adress", f.frm(0).L_WhatToDo.Text)

            ' Head 5 answers too.
            r(0) = 5
            Array.Copy(r, 0, RX2, 8, 8)
            RX2ind = 16
            DataCom()
            Assert.True(f.frm(4).GroupBoxAI.Visible)
            Assert.Equal("to many machines switched on", f.frm(0).L_WhatToDo.Text)
        Finally
            f.Close()
        End Try
    End Sub
End Class
