''' <summary>
''' The Standard-Manager F_SM: results rated against the current standard as F_TE feeds them in
''' (F_TE.SektData2Result, F_TE.StatChange's storno), the figures, the verdict and the standards file.
''' </summary>
Public Class StandardManagerTests

    Public Sub New()
        TestEnv.Init()
    End Sub

    ' The default standard and "T": more than 1.00 kPa and 18.00 liter, 3 valid tests, 1 fail accepted.
    Private Sub LoadStandards(ByVal row As Integer)
        IO.File.WriteAllText(OthersPath & "LAB-BT3-Standards.txt", "Name;Lot size;P;V;n;Ac" & vbCrLf &
                             "ISO 4074 default;150000;1.00;18.00;200;7" & vbCrLf & "T;100;1.00;18.00;3;1" & vbCrLf)
        oINI.LastStandard = row
        My.Forms.F_SM.SM_Load()
    End Sub

    ' Results "pressure;volume;status" as a test file's [Data] section, loaded as F_FD does it.
    Private Sub Results(ParamArray lines() As String)
        Dim d As New List(Of String) From {"[Data]"}
        For Each l As String In lines
            d.Add("2024-05-01;10:00:00;" & l & ";1")
        Next
        Assert.False(My.Forms.F_TE.SektData2Result(d.ToArray()))
    End Sub

    Private Function State() As String
        With My.Forms.F_SM
            Dim s As String = String.Join(",", .nAM, .nPASS, .nFAIL, .nPFail, .nVFail, .nRed)
            For Each k As Byte In {1, 3, 5, 6, 12}
                s &= .SM_p_stat(6, k) & .SM_v_stat(6, k)
            Next
            For k As Integer = 0 To .nKlassenAnzahl
                s &= $"|{ .aKP(k).Done}/{ .aKP(k).Fails}/{ .aKV(k).Done}/{ .aKV(k).Fails}"
            Next
            Return s
        End With
    End Function

    <Fact>
    Public Sub Results_AreRatedAgainstTheLimits_AndClassified()
        LoadStandards(2)
        Results("1.50;30.00;-", "0.90;30.00;-", "1.50;17.00;-", "1.00;18.00;-", "0.50;10.00;R", "5.00;90.00;-")
        ' PassPre/PassVol mean "failed"; a value equal to the limit fails.
        Dim flags = From i In {1, 2, 3, 4} Select $"{My.Forms.F_TE.aRes(i).PassPre}/{My.Forms.F_TE.aRes(i).PassVol}"
        Assert.Equal({"False/False", "True/False", "False/True", "True/True"}, flags.ToArray())
        With My.Forms.F_SM
            Assert.Equal("5,2,3,2,2,1", String.Join(",", .nAM, .nPASS, .nFAIL, .nPFail, .nVFail, .nRed))
            ' Classes of 0.1 kPa and 2 liter; class 40 takes all from 4 kPa / 80 liter on; the pin hole is in none.
            Assert.Equal({2, 0, 1, 1, 1, 1, 1, 0}, { .aKP(15).Done, .aKP(15).Fails, .aKP(9).Fails, .aKP(10).Fails, .aKP(40).Done, .aKV(40).Done, .aKV(8).Fails, .aKP(5).Done})
        End With
    End Sub

    <Fact>
    Public Sub Figures_OfValidResults()
        LoadStandards(2)
        Results("1.20;20.00;-", "0.90;25.00;-", "1.50;17.00;-", "2.30;30.00;-", "1.10;18.00;-", "0.10;1.00;R")
        Assert.Equal({"  1.40", "  0.55", "  0.90", "  2.30", "  1.20"}, (From k In {1, 3, 5, 6, 12} Select My.Forms.F_SM.SM_p_stat(6, CByte(k))).ToArray())
        Assert.Equal({" 22.00", " 20.00", " 30.00"}, {My.Forms.F_SM.SM_v_stat(6, 1), My.Forms.F_SM.SM_v_stat(6, 12), My.Forms.F_SM.SM_v_stat(6, 6)})
        Results("1.00;20.00;-", "2.00;30.00;-")
        Assert.Equal("  1.50", My.Forms.F_SM.SM_p_stat(6, 12))
        ' The callers' IIf runs them with one and with no valid result too.
        Results("1.00;20.00;-")
        Assert.Equal("  0.00", My.Forms.F_SM.SM_p_stat(6, 3))
        Results()
        For Each k As Byte In {1, 3, 5, 6, 12}
            My.Forms.F_SM.SM_p_stat(6, k) : My.Forms.F_SM.SM_v_stat(6, k)
        Next
    End Sub

    <Fact>
    Public Sub Verdict_MorePassFail()
        LoadStandards(2)
        Results("1.50;30.00;-", "1.50;30.00;-")
        Assert.Equal({My.Forms.F_SM.sMORE, "3", "1"}, {My.Forms.F_SM.SM_gre(), My.Forms.F_SM.SM_gsq().ToString, My.Forms.F_SM.SM_ptf().ToString})
        ' A pin hole is no valid test; one fail is accepted.
        Results("1.50;30.00;-", "0.50;10.00;R", "0.90;30.00;-", "1.50;30.00;-")
        Assert.Equal({My.Forms.F_SM.sPASS, "0", "1"}, {My.Forms.F_SM.SM_gre(), My.Forms.F_SM.SM_ptf().ToString, My.Forms.F_SM.nRed.ToString})
        ' Two fails reject the sample before it is complete.
        Results("0.90;30.00;-", "1.50;17.00;-")
        Assert.Equal({"FAIL", "1", "2"}, {My.Forms.F_SM.SM_gre(), My.Forms.F_SM.SM_ptf().ToString, My.Forms.F_SM.SM_nFAIL().ToString})
    End Sub

    <Fact>
    Public Sub Storno_TakesAResultOutExactly_AsStatChange()
        LoadStandards(2)
        Results("1.20;20.00;-", "0.90;17.00;-", "1.50;30.00;-", "4.20;18.00;-")
        Dim before As String = State()
        My.Forms.F_SM.SM_set_storno(2) : My.Forms.F_TE.aRes(2).Status = "R" : My.Forms.F_SM.SM_set(2)
        Dim pinhole As String = State()
        Results("1.20;20.00;-", "0.90;17.00;R", "1.50;30.00;-", "4.20;18.00;-")
        Assert.Equal(State(), pinhole)
        My.Forms.F_SM.SM_set_storno(2) : My.Forms.F_TE.aRes(2).Status = "-" : My.Forms.F_SM.SM_set(2)
        Assert.Equal(before, State())
    End Sub

    <Fact>
    Public Sub Standard_AddedIsSavedListedChosenAndLoadedBack()
        IO.File.Delete(OthersPath & "LAB-BT3-Standards.txt")
        oINI.LastStandard = 1
        ' 1.20 kPa passes the default standard (1.00 kPa), not the one added (1.5 kPa).
        Results("1.20;30.00;-")
        With My.Forms.F_SM
            .SM_Load()
            Assert.Equal({"ISO 4074 default", "1"}, { .TB_Name.Text, My.Forms.F_TE.CB_SM.Items.Count.ToString})
            .ShowSM(False)
            .B_Edit.PerformClick()
            .TB_Name.Text = "Own" : .TB_MinP.Text = "1.5" : .TB_MinV.Text = "20" : .TB_Ssize.Text = "3" : .TB_MaxF.Text = "1"
            .B_Add.PerformClick()
            Assert.Equal({2, 2, 2, 1}, {My.Forms.F_TE.CB_SM.Items.Count, My.Forms.F_FD.CB_SM.Items.Count, oINI.LastStandard, My.Forms.F_FD.CB_SM.SelectedIndex})
            Assert.Equal(1.5F, .LimitPress)
            Assert.StartsWith("Own", My.Forms.F_TE.CB_SM.Text)
            ' The burst-test screen is hidden: its results are rated against the new standard all the
            ' same, before its table holds them, and after.
            Assert.True(My.Forms.F_TE.aRes(1).PassPre)
            Assert.Equal(1, .nPFail)
            My.Forms.F_TE.ShowGrid(False)
            ' Chosen in the file dialog: the test's list and the limits follow.
            My.Forms.F_FD.CB_SM.SelectedIndex = 0
            Assert.Equal({"0", "1", "1.00"}, {My.Forms.F_TE.CB_SM.SelectedIndex.ToString, oINI.LastStandard.ToString, .TB_MinP.Text})
            Assert.Equal(1.0F, .LimitPress)
            Assert.Equal({"ISO 4074 default", "0", "False"}, {My.Forms.F_TE.L_NameOfStandard.Text, .nPFail.ToString, My.Forms.F_TE.aRes(1).PassPre.ToString})
            .ShowSM(False)
        End With
        ' A new start reads the file back.
        My.Forms.F_SM = Nothing
        oINI.LastStandard = 2
        With My.Forms.F_SM
            .SM_Load()
            Assert.Equal({"Own", "20.00", "3", "2"}, { .TB_Name.Text, .TB_MinV.Text, .SM_gsq().ToString, My.Forms.F_FD.CB_SM.Items.Count.ToString})
        End With
    End Sub
End Class
