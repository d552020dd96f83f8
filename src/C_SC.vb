''' <summary>
''' Keeps the latest shot of the input data (F_ Timer1 calls Reg every tick).
''' </summary>
Public Class C_SC
    Public RX(95) As Byte
    Public RXind As Byte

    Public Sub Reg()
        Array.Copy(RX2, RX, RX.Length)
        RXind = RX2ind
    End Sub
End Class
