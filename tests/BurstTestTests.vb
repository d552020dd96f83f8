''' <summary>
''' The burst test F_TE: input records of a head, as DataCom hands them over each tick (from the
''' board or from a played-back recording), run a test through C_Head into F_TE's results, table,
''' chart and statistics.
''' </summary>
Public Class BurstTestTests

    Public Sub New()
        TestEnv.Init()
    End Sub

    ' One tick with one 6-byte record of head 1: pressure raw value (12 bit), key value, no switch.
    ' Before it, the head's test clock goes back by the given seconds, as if they had passed
    ' (the volume is the flow times the running time).
    Private Sub Tick(ByVal raw As Integer, ByVal key As Byte, Optional ByVal seconds As Integer = 0)
        My.Forms.F_TE.StartTime(1) -= seconds * TimeSpan.TicksPerSecond
        Dim r() As Byte = {1, CByte(raw >> 8), CByte(raw And &HFF), key, 0, 0}
        Array.Copy(r, RX2, 6)
        RX2ind = 6
        DataCom()
    End Sub

    ' A new test file (an existing one would be continued) and F_TE on screen, then the start key
    ' of head 1 and pressures [kPa] one second apart (theoretical calibration: 800 raw steps a kPa).
    Private Sub RunHead1(ParamArray kPa() As Double)
        My.Forms.F_.CloseTest()
        My.Forms.F_FD.L_TestPath.Text = TestPath
        My.Forms.F_FD.TB_TestFile.Text = "Burst" & Date.Now.Ticks
        My.Forms.F_FD.StartClick()
        oINI.LastStandard = 1
        My.Forms.F_SM.SM_Load()
        ' F_.Test embeds F_TE in the main window, which the tests don't start: shown on its own.
        My.Forms.F_TE.Parent = Nothing
        My.Forms.F_TE.TopLevel = True
        My.Forms.F_TE.Show()
        Tick(0, 0) : Tick(0, 0)
        For Each p As Double In kPa
            Tick(CInt(p * 800), 255, 1)
        Next
    End Sub

    <Fact>
    Public Sub Burst_GivesTheLastPeak_InResultTableAndStatistics_RedKeyMarksItPinhole()
        Dim TE As F_TE = My.Forms.F_TE
        Try
            RunHead1(0.5, 0.8, 1.0, 1.2, 1.4, 1.6, 1.8, 2.0, 2.1, 0.1, 0.1)
            ' The burst at 0.1 kPa ends the test; the result is the peak before it, 8 s after 0.5 kPa.
            Assert.Equal(1, TE.iResAnz)
            Assert.Equal(2.1F, TE.aRes(1).Pressure, 3)
            Assert.InRange(TE.aRes(1).Volume, Cal_LiterProMin * 8 / 60 - 0.05, Cal_LiterProMin * 8 / 60 + 0.05)
            Assert.False(TE.run(1))
            Assert.Equal(12, TE.M(1).X.Count) ' the start point, 10 samples, the end point
            Assert.Equal(2, TE.C1FlexGrid1.Rows.Count)
            Assert.Equal({"1", "2.10", My.Forms.F_SM.ForVo(TE.aRes(1).Volume), "-", "1"},
                         (From c In {1, 4, 5, 6, 7} Select CStr(TE.C1FlexGrid1.GetData(1, c))).ToArray())
            ' The default standard asks for more than 18 liter.
            Assert.Equal({"2.10", "1", "1", "0"}, {TE.L_RPave.Text.Trim, TE.L_ValidTestsDone.Text, TE.L_FailVol.Text, TE.L_FailPinHole.Text})

            ' The red key held three ticks on the idle head marks its last result a pin hole; again, it
            ' takes the mark back.
            For Each mark As String In {"R", "-"}
                Tick(0, 140) : Tick(0, 140) : Tick(0, 140) : Tick(0, 255)
                Assert.Equal(mark, TE.aRes(1).Status)
                Assert.Equal(mark, CStr(TE.C1FlexGrid1.GetData(1, 6)))
                Assert.Equal(If(mark = "R", "1", "0"), TE.L_FailPinHole.Text)
            Next
            ' The red key of a head without a result marks none.
            TE.StatChange(2, "R")
            Assert.Equal({"-", "0"}, {TE.aRes(1).Status, TE.L_FailPinHole.Text})
        Finally
            TE.Visible = False
        End Try
    End Sub

    <Fact>
    Public Sub Burst_OnTheFirstSamplePast3Liter_GivesNoResult()
        Dim TE As F_TE = My.Forms.F_TE
        Try
            ' 3.27 liter is the first sample past 3 liter (28 liter a minute, 7 s).
            RunHead1(0.5, 0.8, 1.0, 1.2, 1.4, 1.6, 1.8, 0.1)
            Assert.False(TE.run(1))
            Assert.Equal(0, TE.iResAnz)
            Assert.Equal(1, TE.C1FlexGrid1.Rows.Count)
        Finally
            TE.Visible = False
        End Try
    End Sub

    <Fact>
    Public Sub Calibration_PointSavedAndLoadedBack_MovesTheHeadsPressureReading()
        Dim calibration As String = IO.File.ReadAllText(CalibPath & CalFileName)
        Try
            ' 4.4 V on head 1 (400 raw steps a volt) is in the band of calibration point 2 (3 to 5 V).
            My.Forms.F_Cal.Show()
            Tick(1760, 255)
            Assert.Equal("4.400", My.Forms.F_Cal.L_01_Volt.Text)
            My.Forms.F_Cal.B_CalPr.PerformClick()
            My.Forms.F_Cal.B_save_close.PerformClick()
            Assert.StartsWith("4.400;C;", Split(IO.File.ReadAllText(CalibPath & CalFileName), vbCrLf)(3))
            CalPr(1, 2) = 0
            My.Forms.F_Cal.LoadCalibration("F_", True, "")
            Assert.Equal(4.4F, CalPr(1, 2))
            ' Point 2 stands for 2 kPa: the head reads 2.00 kPa at 4.4 V (2.20 by the theoretical one).
            RunHead1()
            Tick(1760, 255, 1)
            Assert.Equal("2.00", My.Forms.F_TE.L_Press(1).Text)
        Finally
            ' The run ends: the pressure drops past 3 liter.
            Tick(40, 255, 7)
            My.Forms.F_TE.Visible = False
            IO.File.WriteAllText(CalibPath & CalFileName, calibration)
            My.Forms.F_Cal.LoadCalibration("F_", True, "")
        End Try
    End Sub
End Class
