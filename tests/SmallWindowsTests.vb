''' <summary>
''' Opens the about box, the environment info and the system infos in turn and checks that each
''' shows the version, the two folders or the culture's decimal separator.
''' </summary>
Public Class SmallWindowsTests
    <Fact>
    Public Sub WindowsShowTheirValues()
        TestEnv.Init()
        My.Forms.FZ_AboutBox1.Show()
        Assert.Contains(VersString, My.Forms.FZ_AboutBox1.L_Version.Text)
        My.Forms.FZ_AboutBox1.Close()

        My.Forms.FZ_EnvironmentInfo.Visible = True
        Assert.Contains(CalibPath, My.Forms.FZ_EnvironmentInfo.TB_Info.Text)
        Assert.Contains(OthersPath, My.Forms.FZ_EnvironmentInfo.TB_Info.Text)
        My.Forms.FZ_EnvironmentInfo.Visible = False

        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' de-DE makes the comma the decimal separator; Finally restores the saved culture even
        ' when the assertion fails.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            My.Forms.X_F_SysInfos.Visible = True
            Assert.Contains("Decimal separator:  ,", My.Forms.X_F_SysInfos.TB_Info.Text)
            My.Forms.X_F_SysInfos.Visible = False
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub
End Class
