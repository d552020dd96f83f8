Public Class M_1Tests
    <Fact>
    Public Sub xbStr_PadsRoundsAndFillsStarsOnOverflow()
        Assert.Equal("  123.46", xbStr(123.456F, 8, 2))
        Assert.Equal("123.46", xbStr(123.456F, 6, 2))
        Assert.Equal("**.**", xbStr(123.456F, 5, 2))
        Assert.Equal(".**", xbStr(123.456F, 3, 2))
        Assert.Equal("**", xbStr(1.5F, 2, 2))
        Assert.Equal("****", xbStr(123456.0F, 4))
    End Sub

    <Fact>
    Public Sub StrHex2Byte_ReadsTwoHexDigitsEitherCase()
        Assert.Equal(63, CInt(StrHex2Byte("3F")))
        Assert.Equal(171, CInt(StrHex2Byte("ab")))
        Assert.Equal(0, CInt(StrHex2Byte("F")))
        Assert.Equal(0, CInt(Nibble2Dez(Asc("G"))))
        Assert.Equal("0AFF", Byte2Hex(10) & Byte2Hex(255))
    End Sub

    <Fact>
    Public Sub aByte2CS_XorOfRangeAndItsChecksumIsZero()
        Dim rec() As Byte = {3, &H12, &H34, 200, 5, 0}
        rec(5) = aByte2CS(rec, 1, 4)
        Assert.Equal(CByte(&H12 Xor &H34 Xor 200 Xor 5), rec(5))
        Assert.Equal(0, CInt(aByte2CS(rec, 1, 5)))
    End Sub

    <Fact>
    Public Sub PathFileName_SplitsFolderAndNameBeforeFirstDot()
        Dim p() As String = PathFileName("C:\data\run.1.csv")
        Assert.Equal("C:\data\", p(0))
        Assert.Equal("run", p(1))
        Assert.Equal("", PathFileName("name.BT3")(0))
    End Sub

    <Fact>
    Public Sub DEZtoBASIS_ConvertsToBase()
        Assert.Equal("ff", DEZtoBASIS(255, 16))
        Assert.Equal("1010", DEZtoBASIS(10, 2))
        Assert.Equal("", DEZtoBASIS(0, 10))
    End Sub
End Class
