' Runs the test display for up to twelve heads. On load it builds per-head control arrays indexed
' 1 to 12, with slot 0 filled by M_Var_LAB.oD, and creates the C_Head objects. When the chart
' loads it creates 17 series: M(1) to M(12) are head curves, M(0) and M(13) are limit lines, and
' M(14) to M(16) are helper curves. Do_BT hands received records to the heads and refreshes
' statistics later when needed. Each finished result is appended to the 1-based aRes array by
' ResAdd and replayed into F_SM to build statistics, while StatChange toggles a stored result's
' status. SetAktHeads reads head series colours, so it needs C1Chart1_Load to have run first.
Partial Public Class F_TE
    Inherits System.Windows.Forms.Form

    Private Sub F_BT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CSpass = C1FlexGrid1.Styles.Add("pass")
        CSfail = C1FlexGrid1.Styles.Add("fail")
        CSpass.BackColor = Color.LightGreen
        CSfail.BackColor = Color.Coral

        L_Start = New Label() {M_Var_LAB.oD, L_Start1, L_Start2, L_Start3, L_Start4, L_Start5, L_Start6, L_Start7, L_Start8, L_Start9, L_Start10, L_Start11, L_Start12}
        L_HeaNr = New Label() {M_Var_LAB.oD, L_HeaNr1, L_HeaNr2, L_HeaNr3, L_HeaNr4, L_HeaNr5, L_HeaNr6, L_HeaNr7, L_HeaNr8, L_HeaNr9, L_HeaNr10, L_HeaNr11, L_HeaNr12}
        CB_Mark = New CheckBox() {M_Var_LAB.oD, CB_Mark1, CB_Mark2, CB_Mark3, CB_Mark4, CB_Mark5, CB_Mark6, CB_Mark7, CB_Mark8, CB_Mark9, CB_Mark10, CB_Mark11, CB_Mark12}
        L_StZyk = New Label() {M_Var_LAB.oD, L_StZyk1, L_StZyk2, L_StZyk3, L_StZyk4, L_StZyk5, L_StZyk6, L_StZyk7, L_StZyk8, L_StZyk9, L_StZyk10, L_StZyk11, L_StZyk12}
        L_OL = New Label() {M_Var_LAB.oD, L_OL1, L_OL2, L_OL3, L_OL4, L_OL5, L_OL6, L_OL7, L_OL8, L_OL9, L_OL10, L_OL11, L_OL12}
        L_OM = New Label() {M_Var_LAB.oD, L_OM1, L_OM2, L_OM3, L_OM4, L_OM5, L_OM6, L_OM7, L_OM8, L_OM9, L_OM10, L_OM11, L_OM12}
        L_OR = New Label() {M_Var_LAB.oD, L_OR1, L_OR2, L_OR3, L_OR4, L_OR5, L_OR6, L_OR7, L_OR8, L_OR9, L_OR10, L_OR11, L_OR12}
        L_UL = New Label() {M_Var_LAB.oD, L_UL1, L_UL2, L_UL3, L_UL4, L_UL5, L_UL6, L_UL7, L_UL8, L_UL9, L_UL10, L_UL11, L_UL12}
        L_UM = New Label() {M_Var_LAB.oD, L_UM1, L_UM2, L_UM3, L_UM4, L_UM5, L_UM6, L_UM7, L_UM8, L_UM9, L_UM10, L_UM11, L_UM12}
        L_UR = New Label() {M_Var_LAB.oD, L_UR1, L_UR2, L_UR3, L_UR4, L_UR5, L_UR6, L_UR7, L_UR8, L_UR9, L_UR10, L_UR11, L_UR12}
        L_Press = New Label() {M_Var_LAB.oD, L_Pr1, L_Pr2, L_Pr3, L_Pr4, L_Pr5, L_Pr6, L_Pr7, L_Pr8, L_Pr9, L_Pr10, L_Pr11, L_Pr12}
        L_Speed = New Label() {M_Var_LAB.oD, L_Sp1, L_Sp2, L_Sp3, L_Sp4, L_Sp5, L_Sp6, L_Sp7, L_Sp8, L_Sp9, L_Sp10, L_Sp11, L_Sp12}
        L_Volum = New Label() {M_Var_LAB.oD, L_Vo1, L_Vo2, L_Vo3, L_Vo4, L_Vo5, L_Vo6, L_Vo7, L_Vo8, L_Vo9, L_Vo10, L_Vo11, L_Vo12}
        L_Error = New Label() {M_Var_LAB.oD, L_ER1, L_ER2, L_ER3, L_ER4, L_ER5, L_ER6, L_ER7, L_ER8, L_ER9, L_ER10, L_ER11, L_ER12}

        C1SuperTooltip1.ShowAlways = True

        ' Index 0 stays unused so head numbers can index oHead directly.
        For Head_Nr As Byte = 1 To 12
            oHead(Head_Nr) = New C_Head With {.HeadNr = Head_Nr}
        Next

    End Sub

    Sub SetAktHeads()

        If Not Visible Then Return


        ' The group box grows by 23 per configured head on top of a 47 base; for example, 4 heads
        ' give 47 + 4 * 23 = 139.
        GB_CurrentMeasurings.Height = 47 + 23 * M_Var_LAB.oINI.NumberOfHeads
        SC_SplitterDistance()
        GB_TableOfResults.Height = SplitContainer1.Panel2.Height
        For Head_Nr As Short = 1 To 12
            Dim oS As Boolean = (Head_Nr <= M_Var_LAB.oINI.NumberOfHeads)
            L_Start(Head_Nr).Visible = oS
            L_HeaNr(Head_Nr).Visible = oS
            L_StZyk(Head_Nr).Visible = oS
            L_Speed(Head_Nr).Visible = oS
            L_OL(Head_Nr).Visible = oS
            L_OM(Head_Nr).Visible = oS
            L_OR(Head_Nr).Visible = oS
            L_UL(Head_Nr).Visible = oS
            L_UM(Head_Nr).Visible = oS
            L_UR(Head_Nr).Visible = oS
            L_Press(Head_Nr).Visible = oS
            L_Volum(Head_Nr).Visible = oS
            CB_Mark(Head_Nr).Visible = oS
            ' IIf evaluates both branches, so M(Head_Nr) must exist even for hidden heads; the
            ' chart load creates all of them.
            CB_Mark(Head_Nr).BackColor = IIf(oS, M(Head_Nr).LineStyle.Color, SystemColors.Control)
        Next Head_Nr
    End Sub


    Private Sub C1Chart1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1Chart1.Load
        C1Chart1.ChartGroups(0).ChartData.SeriesList.Clear()
        ' The loop runs 0 to 16 inclusive, so 17 series are created and the series index matches
        ' the array index.
        For ii As Short = 0 To 16 'Max Kurven: 16
            M(ii) = C1Chart1.ChartGroups(0).ChartData.SeriesList.AddNewSeries
            M(ii).SymbolStyle.Shape = C1.Win.C1Chart.SymbolShapeEnum.None
            MDX(ii) = 0
        Next
        GrafikExist = True
        C1Chart1_Skala()
        C1FlexGrid1.BackColor = Color.Beige
        ShowLimitGrafs()
        ShowOtherGrafs()
        HP = L_HistPress.CreateGraphics()
        HV = L_HistVolum.CreateGraphics()
    End Sub

    Sub C1Chart1_Skala()
        C1Chart1.ChartArea.AxisY.Max = Val(M_Var_LAB.oINI.ScalePressure)
        C1Chart1.ChartArea.AxisX.Max = Val(M_Var_LAB.oINI.ScaleVolume)
        ' Val yields 0 for non-numeric text, which also lands in this half-unit branch; for
        ' example, a scale of 4 gives major steps of 0.5 and minor steps of 0.25.
        If C1Chart1.ChartArea.AxisY.Max <= 5 Then
            C1Chart1.ChartArea.AxisY.GridMajor.Spacing = 0.5
            C1Chart1.ChartArea.AxisY.GridMinor.Spacing = 0.25
            C1Chart1.ChartArea.AxisY.UnitMajor = 0.5
            C1Chart1.ChartArea.AxisY.UnitMinor = 0.25
        Else
            C1Chart1.ChartArea.AxisY.GridMajor.Spacing = 1
            C1Chart1.ChartArea.AxisY.GridMinor.Spacing = 0.5
            C1Chart1.ChartArea.AxisY.UnitMajor = 1
            C1Chart1.ChartArea.AxisY.UnitMinor = 0.5
        End If

    End Sub


    ''' <summary>
    ''' M(0) draws an L shape: a vertical line at LimitVolum from the top of the Y axis down to
    ''' LimitPress, then a horizontal line at LimitPress out to the X maximum.
    ''' </summary>
    Sub ShowLimitGrafs()
        ' M(0) is Nothing until the chart has loaded; M(13) is created in the same loop, so the
        ' one check covers both.
        If IsNothing(M(0)) Then Return
        M(0).X.Clear()
        M(0).Y.Clear()
        M(0).LineStyle.Color = Color.Red
        M(0).X.Add(F_SM.LimitVolum)
        M(0).Y.Add(C1Chart1.ChartArea.AxisY.Max)
        M(0).X.Add(F_SM.LimitVolum)
        M(0).Y.Add(F_SM.LimitPress)
        M(0).X.Add(C1Chart1.ChartArea.AxisX.Max)
        M(0).Y.Add(F_SM.LimitPress)

        ' M(13) is a horizontal line at LimitOfLow running from the X maximum back to x = 3.
        M(13).X.Clear()
        M(13).Y.Clear()
        M(13).LineStyle.Color = Color.Red
        M(13).X.Add(C1Chart1.ChartArea.AxisX.Max)
        M(13).Y.Add(M_Var_LAB.oINI.LimitOfLow)
        M(13).X.Add(3)
        M(13).Y.Add(M_Var_LAB.oINI.LimitOfLow)


    End Sub

    Sub ShowOtherGrafs()
        If IsNothing(M(0)) Then Return
        M(14).X.Clear()
        M(14).Y.Clear()
        M(14).LineStyle.Color = Color.White
        M(14).SymbolStyle.Shape = C1.Win.C1Chart.SymbolShapeEnum.None
        M(14).LineStyle.Pattern = C1.Win.C1Chart.LinePatternEnum.Dot
        M(14).TooltipText = "no volume correction"

        M(15).X.Clear()
        M(15).Y.Clear()
        M(15).LineStyle.Color = Color.Yellow
        M(15).SymbolStyle.Shape = C1.Win.C1Chart.SymbolShapeEnum.None
        M(15).LineStyle.Pattern = C1.Win.C1Chart.LinePatternEnum.Solid
        M(15).TooltipText = "Average Pressure"

        M(16).X.Clear()
        M(16).Y.Clear()
        M(16).SymbolStyle.Color = Color.Yellow
        M(16).SymbolStyle.Size = 12
        M(16).SymbolStyle.Shape = C1.Win.C1Chart.SymbolShapeEnum.Circle
        M(16).LineStyle.Pattern = C1.Win.C1Chart.LinePatternEnum.None
        M(16).TooltipText = "Volum Pulse"

    End Sub

    Sub Do_BT()
        ' ShowGrid(False) runs only on the call where the counter equals 5, not on every call
        ' after that.
        If nVisible = 5 Then ShowGrid(False)
        nVisible += 1
        ' RX2 holds records of six values each. The first is the head number and the next four go
        ' to DoMachine, so the last slot of each record is not read here. Records whose head
        ' number lies outside 1 to 12 are skipped.
        For iRx As Short = 0 To M_Var_BT.RX2ind - 1 Step 6
            Dim MyHead As Short = M_Var_BT.RX2(iRx)
            If MyHead >= 1 And MyHead <= 12 Then
                oHead(MyHead).DoMachine(M_Var_BT.RX2(iRx + 1), M_Var_BT.RX2(iRx + 2), M_Var_BT.RX2(iRx + 3), M_Var_BT.RX2(iRx + 4))
            End If
        Next iRx

        ' oHead(12) is set only by the form's load handler, so this stops EinControl from running
        ' before the heads exist.
        If Not IsNothing(oHead(12)) Then
            For Head As Short = 1 To M_Var_LAB.oINI.NumberOfHeads
                oHead(Head).EinControl()
            Next Head
        End If

        ' StatChange only sets lStatRefresh, so the full rebuild is deferred until no head is
        ' running; then the statistic labels replace the refresh notice.
        If lStatRefresh AndAlso nRunningsHeads = 0 Then
            lStatRefresh = False
            RenewStatistics()
            L_refresh.Visible = False
            L_RPmin.Visible = True
            L_RPmed.Visible = True
            L_RPmax.Visible = True
            L_RVmin.Visible = True
            L_RVmed.Visible = True
            L_RVmax.Visible = True
        End If
    End Sub

    Sub RenewStatistics()
        If iResAnz < 1 Then Return
        ' The statistics are rebuilt from scratch by resetting F_SM and replaying every stored
        ' result in order, so they always match the current contents of aRes.
        F_SM.SM_reset(F_SM.nScalaP, F_SM.nScalaV)
        For i As UShort = 1 To iResAnz
            F_SM.SM_set(i)
            AResSetPassFail(i)
        Next

        ShowGrid(True)
        StatShow()
        StatShowRes()
        StatShowHist()
    End Sub


    Sub Delete_aRes()
        ' Row 0 is the grid's header, so only data rows are removed.
        While C1FlexGrid1.Rows.Count > 1
            C1FlexGrid1.RemoveItem()
        End While
        iResAnz = 0
        ' Slot 0 of aRes is never filled, because results are stored from index 1 up to iResAnz.
        ReDim aRes(0)
    End Sub

    Sub StartStichprobe()
        F_SM.SM_reset(F_SM.nScalaP, F_SM.nScalaV)
        Delete_aRes()
        For i As Integer = 1 To M_Var_LAB.oINI.NumberOfHeads
            L_Press(i).Text = "-.--"
            L_Volum(i).Text = "-.--"
            L_Press(i).BackColor = Color.Transparent
            L_Volum(i).BackColor = Color.Transparent
        Next i
        StatShow()
        StatShowRes()
        StatShowHist()
    End Sub

    Sub NextTest(ByVal HeadNr As Short)
        ' When the result list is empty, the first test to start also clears the previous sample's
        ' display and statistics.
        If iResAnz = 0 Then StartStichprobe()
        CB_Mark(HeadNr).Text = ""
        L_StZyk(HeadNr).BackColor = Color.Transparent
        L_UL(HeadNr).BackColor = Color.Transparent
        run(HeadNr) = True
        StartTime(HeadNr) = System.DateTime.Now.Ticks
        StatShowRes()
        MDX(HeadNr) = 0
        MDY(HeadNr) = 0
        M(HeadNr).X.Clear()
        M(HeadNr).Y.Clear()
        ' Each head curve restarts at the origin, and later points are appended to it.
        M(HeadNr).X.Add(0)
        M(HeadNr).Y.Add(0)
        ' The helper curves M(14) and M(15) are reset only for the head chosen in NUD_UncCha, and
        ' M(16) only for the head in ShowTakt.
        If F_Set.NUD_UncCha.Value = HeadNr Then
            M(14).X.Clear()
            M(14).Y.Clear()
            M(14).X.Add(0)
            M(14).Y.Add(0)
            M(15).X.Clear()
            M(15).Y.Clear()
            M(15).X.Add(0)
            M(15).Y.Add(0)
        End If
        If ShowTakt = HeadNr Then
            M(16).X.Clear()
            M(16).Y.Clear()
        End If
        CountRunningHeads()
        L_Press(HeadNr).BackColor = Color.Transparent
        L_Volum(HeadNr).BackColor = Color.Transparent
    End Sub

    Sub GrafikClear()
        If GrafikExist Then
            For [iS] As Byte = 1 To 12 ' iS als Schleifenindex (ii wäre andere Grafiknummer)
                M([iS]).X.Clear()
                M([iS]).Y.Clear()
                M([iS]).X.Add(0)
                M([iS]).Y.Add(0)
            Next [iS]
        End If
    End Sub

    Sub StatChange(ByVal HeadNr As Int32, ByVal Status As Char)
        If iResAnz = 0 Then Return

        Dim i As Int32
        ' This searches backwards for the newest result of the head. If none matches, the loop
        ' finishes with i = 0 and the method returns.
        For i = aRes.Length - 1 To 1 Step -1
            If HeadNr = aRes(i).Head Then Exit For
        Next i
        If i < 1 Then Return
        ' The result's old contribution is removed from F_SM before its new status is added, so it
        ' is never counted twice.
        F_SM.SM_set_storno(i)
        ' Passing the current status again resets it to "-"; for example, sending the same status
        ' twice sets it and then clears it.
        aRes(i).Status = If(aRes(i).Status = Status, "-", Status)
        F_SM.SM_set(i)
        AResSetPassFail(i)
        TestSave("")
        StatShow()
        StatShowRes()
        ' Column 6 of the grid shows the status, and grid row i matches aRes(i) because the header
        ' occupies row 0.
        C1FlexGrid1.SetData(i, 6, aRes(i).Status)

        lStatRefresh = True
        L_RPmin.Visible = False
        L_RPmed.Visible = False
        L_RPmax.Visible = False
        L_RVmin.Visible = False
        L_RVmed.Visible = False
        L_RVmax.Visible = False
        L_refresh.Visible = True
        ' DoEvents lets the label changes paint at once instead of waiting for the next message
        ' loop pass.
        Application.DoEvents()
    End Sub

    Sub ResAdd(ByVal HeadNr As Int32)
        iResAnz += 1
        ' ReDim Preserve keeps the earlier results and adds exactly one new slot at index iResAnz.
        ReDim Preserve aRes(iResAnz)
        aRes(iResAnz).Datum = Date.Today.ToString("yyyy-MM-dd")
        aRes(iResAnz).Zeit = TimeOfDay.ToString("HH:mm:ss")
        ' The result is read from the head's MDY (pressure), MDX (volume) and MDS (status) values.
        aRes(iResAnz).Pressure = MDY(HeadNr)
        aRes(iResAnz).Volume = MDX(HeadNr)
        aRes(iResAnz).Status = MDS(HeadNr)
        aRes(iResAnz).Head = HeadNr

        TestSave("")
        F_SM.SM_set(iResAnz)
        AResSetPassFail(iResAnz)
        StatShow()
        StatShowHist()
        FlexGridAdd(iResAnz)
        ' Because of the header row, the new result sits in grid row iResAnz, and this scrolls it
        ' into view.
        C1FlexGrid1.ShowCell(iResAnz, 1)
    End Sub
End Class
