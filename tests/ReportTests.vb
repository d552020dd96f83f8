Imports C1.C1Preview
''' <summary>
''' The report windows: F_PV_Mea builds the test report from the blocks its options panel
''' (F_PV_Mea_Strg) chooses, F_PV_Cal the calibration sheet; both print only under a licensed
''' company header.
''' </summary>
Public Class ReportTests

    Public Sub New()
        TestEnv.Init()
    End Sub

    ' The texts of the document in order, each followed by "|"; a graphic as "[Graphics]|".
    Private Shared Function Texts(ByVal ra As RenderArea) As String
        Dim s As String = ""
        For Each c As RenderObject In ra.Children
            If TypeOf c Is RenderText Then s &= DirectCast(c, RenderText).Text & "|"
            If TypeOf c Is RenderGraphics Then s &= "[Graphics]|"
            If TypeOf c Is RenderArea Then s &= Texts(DirectCast(c, RenderArea))
        Next
        Return s
    End Function

    Private Shared Function Blocks() As String
        Return String.Join(",", From o In My.Forms.F_PV_Mea.C1PrintDocument1.Outlines Select o.Text)
    End Function

    <Fact>
    Public Sub Report_HoldsTheBlocksTheOptionsChoose()
        Assert.False(My.Forms.F_TE.SektData2Result({"[Data]", "2024-05-01;10:00:00;1.50;30.00;-;1", "2024-05-01;10:01:00;0.90;31.00;-;2"}))
        My.Forms.F_PV_Mea.F_Show("S")
        Assert.Equal("Business Header,Test Description,Statistic,Single Results", Blocks())
        Dim doc As String = Texts(My.Forms.F_PV_Mea.C1PrintDocument1.Body)
        Assert.Contains("|" & My.Forms.F_SM.SM_gre() & "|", doc)
        Assert.Contains("|    0.90|   31.00|", doc)
        Assert.DoesNotContain("[Graphics]", doc)
        ' The panel's change rebuilds the report.
        My.Forms.F_PV_Mea_Strg.CB_Histo.Checked = True
        Assert.Equal("Business Header,Test Description,Statistic,Histogram,Single Results", Blocks())
        Assert.Contains("[Graphics]", Texts(My.Forms.F_PV_Mea.C1PrintDocument1.Body))
        My.Forms.F_PV_Mea.F_Show("HD")
        Assert.Equal("Business Header", Blocks())
        Assert.True(My.Forms.F_PV_Mea_Strg.Visible)
        My.Forms.F_PV_Mea.Close()
        Assert.False(My.Forms.F_PV_Mea_Strg.Visible)
    End Sub

    <Fact>
    Public Sub EachHeadStatistics_HaveAColumnForEveryHeadUsed()
        ' Head 10 fails in volume only, under any standard of the tests.
        Assert.False(My.Forms.F_TE.SektData2Result({"[Data]", "2024-05-01;10:00:00;2.00;10.00;-;10", "2024-05-01;10:01:00;0.90;31.00;-;12"}))
        My.Forms.F_PV_Mea.F_Show("S")
        My.Forms.F_PV_Mea_Strg.CB_EHSta.Checked = True
        Dim doc As String = Texts(My.Forms.F_PV_Mea.C1PrintDocument1.Body)
        Assert.Contains("|Head10|", doc)
        Assert.Contains("|Head12|", doc)
        ' The label column (15 rows) comes right before head 10's column, row by row.
        Dim t() As String = doc.Split("|"c)
        Dim Head10 = Function(label As String) t(Array.IndexOf(t, label) + 16).Trim
        Assert.Equal({"1", "0"}, {Head10("Condoms fail Volume   [#]:"), Head10("Condoms fail Pressure [#]:")})
        My.Forms.F_PV_Mea_Strg.CB_EHSta.Checked = False
        My.Forms.F_PV_Mea.Close()
    End Sub

    <Fact>
    Public Sub CalibrationSheet_ShowsTheSavedCalibration()
        Dim lines() As String = Split(IO.File.ReadAllText(CalibPath & CalFileName), vbCrLf)
        My.Forms.F_PV_Cal.F_Show()
        Dim doc As String = Texts(My.Forms.F_PV_Cal.C1PrintDocument1.Body)
        Assert.Contains("Report-Calibration-Burst: " & lines(12) & "|", doc)
        Assert.Contains("|All heads calibrated to [liter / minute]: " & Split(lines(9), ";")(0) & "|", doc)
        Assert.Contains("|Head12|", doc)
        Assert.Contains("|" & FixLenR(Split(lines(1), ";")(22), 6) & "|", doc)
        My.Forms.F_PV_Cal.Close()
    End Sub

    ' An unlicensed header shows the demo note, a message box, which this closes.
    Private Shared Sub ClosingMessageBox(ByVal a As Action)
        Using t As New Timer With {.Interval = 300}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       If f.Modal Then f.Close()
                                   Next
                               End Sub
            t.Start()
            a()
        End Using
    End Sub

    <Fact>
    Public Sub PrintButton_FollowsTheHeadersLicence()
        Try
            LI_License(LI_AktIndex) = False
            ClosingMessageBox(Sub() My.Forms.F_PV_Mea.F_Show("H"))
            My.Forms.F_PV_Cal.F_Show()
            Assert.False(My.Forms.F_PV_Mea.C1PrintPreviewControl1.ToolBars.File.Print.Available)
            Assert.False(My.Forms.F_PV_Cal.C1PrintPreviewControl1.ToolBars.File.Print.Available)
            Assert.Equal("Not Licensed. Demo!", My.Forms.F_PV_Mea_Strg.L_Licensed.Text)
            LI_License(LI_AktIndex) = True
            My.Forms.F_PV_Mea.F_Show("H")
            My.Forms.F_PV_Cal.F_Show()
            Assert.True(My.Forms.F_PV_Mea.C1PrintPreviewControl1.ToolBars.File.Print.Available)
            Assert.True(My.Forms.F_PV_Cal.C1PrintPreviewControl1.ToolBars.File.Print.Available)
        Finally
            LI_License(LI_AktIndex) = True
            My.Forms.F_PV_Mea.Close()
            My.Forms.F_PV_Cal.Close()
        End Try
    End Sub

End Class
