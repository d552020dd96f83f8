Imports System.Security.Cryptography

Public Class HelperClassesTests
    <Fact>
    Public Sub C_3DES_RoundTripsLinesAndRefusesWrongKey()
        Dim plain As String = "[Description]" & vbCrLf & "Lot 4711" & vbCrLf & "[Data]"
        Dim cipher As String = New C_3DES("key one").EncryptData(plain)
        Assert.DoesNotContain("[Description]", cipher)
        Assert.Equal(plain, New C_3DES("key one").DecryptData(cipher))
        Assert.Throws(Of CryptographicException)(Function() New C_3DES("key two").DecryptData(cipher))
    End Sub

    <Fact>
    Public Sub SettingsSavedAreReadBackByOpen()
        TestEnv.Init()
        Dim saved As New C_INI With {.NumberOfHeads = 7, .ScaleVolume = "60", .LastStandard = 3, .ADConv = True,
                                     .LimitOfLow = 0.5, .Pass00 = "Anna|pw=1|3"}
        ' F_ Load opens (and on a first start saves) the settings before it sets the program's culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        saved.Save()
        Dim loaded As New C_INI
        loaded.Open()
        TestEnv.Init()
        Assert.Equal({0.5F, "Anna|pw=1|3"}, {loaded.LimitOfLow, loaded.Pass00})
        Assert.Equal(7, CInt(loaded.NumberOfHeads))
        Assert.Equal("60", loaded.ScaleVolume)
        Assert.Equal(3, loaded.LastStandard)
        Assert.True(loaded.ADConv)
        oINI.Save()
    End Sub

    <Fact>
    Public Sub LoggedActionsAreReadBackFromTheLogFile()
        TestEnv.Init()
        X_M_Logging.LCreate()
        LAdd("<File><Close Test>")
        X_M_Logging.LReadShow()
        Dim shown As TB = Application.OpenForms.OfType(Of TB)().First(Function(f) f.TextBox1.Text.Contains("<Program Start>"))
        Assert.Contains("<File><Close Test>", shown.TextBox1.Text)
        shown.Close()
    End Sub
End Class
