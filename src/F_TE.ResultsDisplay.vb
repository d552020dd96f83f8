' Shows and saves test results: it writes the result list to a sectioned text file, colours
' per-head pressure and volume readings, fills statistics labels, a QR/Data Matrix summary and two
' drawn histograms, and handles chart keyboard and mouse interaction. Results sit in aRes at
' indexes 1 to iResAnz and feed both the grid rows and the file. RenewResTableColor re-runs the
' F_SM analysis over every result before the statistics are redrawn. The run flags for heads 1 to
' 12 decide which controls stay enabled, and Chart1Key carries the chart mode from KeyDown to
' KeyPress.
Imports C1.Win.C1Chart

Partial Public Class F_TE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the whole file as one string from section headers, DES text, result lines, standard
    ''' name and version, then writes it in a single call. With no FileName it writes to Test_PF; a
    ''' supplied name sets Folder, which forces plain text.
    ''' </summary>
    Public Sub TestSave(Optional ByVal FileName As String = "")

        Dim X As String = ""
        If SimModeNr = 1 Then Exit Sub
        Dim i As Int16
        Dim Folder As Boolean = False
        If FileName = "" Then
            FileName = Test_PF
        Else
            Folder = True
        End If

        ' The check uses TestFile, not FileName, so saving to an explicit path still needs
        ' TestFile to be set.
        If TestFile = String.Empty Then Exit Sub

        X += F_FD.Sektionen(0) & vbCrLf
        ' drugi wirt z danej sekcji also z FILE i ista systema - DES 
        X += cDES & vbCrLf
        ' tretij add protokol
        X += F_FD.Sektionen(1) & vbCrLf
        ' Writes one line per result from index 1, with fields separated by semicolons in the
        ' order date, time, pressure, volume, status, head; index 0 is never written.
        For i = 1 To iResAnz
            X += aRes(i).Datum & ";" & aRes(i).Zeit & ";" & aRes(i).Pressure & ";" &
                                   aRes(i).Volume & ";" & aRes(i).Status & ";" &
                                   aRes(i).Head & vbCrLf
        Next

        X += F_FD.Sektionen(2) & vbCrLf
        ' Size
        X += CB_SM.Text & vbCrLf


        X += F_FD.Sektionen(3) & vbCrLf 'unter fertilung 
        ' Product_datas - pierwszy wiersz pusty potem dopisuje w F_SM edycja parametrow produktu         
        '     ( N of Test + 1 So with it N of next measuring)   "-" is beginning  1)
        '  etsze wydarzenie jest seria z 1 + N  1 wartosc

        X += F_FD.Sektionen(4) & vbCrLf


        X += ProgrammVersion & vbCrLf       ' 6)
        ' nAnz counts every save, whether it is encrypted or not.
        nAnz += 1
        ' Encryption happens only when OINI.EncryptRes is set and no explicit file name was
        ' passed.
        If OINI.EncryptRes And Not Folder Then
            IO.File.WriteAllText(FileName, F_FD.wrapper.EncryptData(X))
            F_.RibbonLabel1.Text = "ENC " & iResAnz.ToString
        Else
            IO.File.WriteAllText(FileName, X)
            F_.RibbonLabel1.Text = "ASC " & iResAnz.ToString
        End If
        F_.RibbonLabel1.ToolTip = "(ENC = unreadable encrypted saved,   ASC = readable ASCII saved) / (No. of Test)   -" & Date.Now.ToString("HH:mm:ss")

    End Sub

    ''' <summary>
    ''' Copies F_SM's last pressure and volume fail flags into result i; it must run right after
    ''' F_SM.SM_set for the same index. FlexGridColor reads True as fail.
    ''' </summary>
    Private Sub AResSetPassFail(ByVal i As Int32)
        aRes(i).PassPre = F_SM.PressLastFail
        aRes(i).PassVol = F_SM.VolumLastFail
    End Sub

    ''' <summary>
    ''' Adds the head's final volume to its chart series at Y 0, then colours each value green when
    ''' it is strictly above the minimum from F_SM. For example, MDY 2.5 against a minimum of "2.5"
    ''' shows coral.
    ''' </summary>
    Public Sub ResShow(ByVal HeadNr)

        M(HeadNr).X.Add(MDX(HeadNr)) : M(HeadNr).Y.Add(0)

        L_Press(HeadNr).BackColor = IIf(MDY(HeadNr) > Val(F_SM.TB_MinP.Text), Color.LightGreen, Color.Coral)
        L_Volum(HeadNr).BackColor = IIf(MDX(HeadNr) > Val(F_SM.TB_MinV.Text), Color.LightGreen, Color.Coral)
        L_Press(HeadNr).Text = MDY(HeadNr).ToString("#0.00")
        L_Volum(HeadNr).Text = MDX(HeadNr).ToString("#0.00")
        run(HeadNr) = False
        MDS(HeadNr) = "-"
        ' Runs after run(HeadNr) is cleared so that the running-head count no longer includes this
        ' head; MDX is reset only after the point and labels have used it.
        StatShowRes()

        MDX(HeadNr) = 0
    End Sub

    ''' <summary>
    ''' Fills statistics from row 6 of F_SM's pressure and volume tables, with columns 1, 5, 12 and
    ''' 6 going to the average, min, median and max labels. It does nothing while the form is
    ''' hidden.
    ''' </summary>
    Public Sub StatShow()
        If Visible Then

            SetAktHeads()
            ' With no analysed samples, every label shows dashes and both histogram surfaces are
            ' cleared.
            If F_SM.nAM = 0 Then
                L_RPave.Text = "------" : L_RPmin.Text = "------" : L_RPmed.Text = "------" : L_RPmax.Text = "------"
                L_RVave.Text = "------" : L_RVmin.Text = "------" : L_RVmed.Text = "------" : L_RVmax.Text = "------"
                HP.Clear(Color.Black) : HV.Clear(Color.Black)
            Else 'ok 
                L_RPave.Text = F_SM.SM_p_stat(6, 1)
                L_RPmin.Text = F_SM.SM_p_stat(6, 5)
                L_RPmed.Text = F_SM.SM_p_stat(6, 12)
                L_RPmax.Text = F_SM.SM_p_stat(6, 6)
                L_RVave.Text = F_SM.SM_v_stat(6, 1)
                L_RVmin.Text = F_SM.SM_v_stat(6, 5)
                L_RVmed.Text = F_SM.SM_v_stat(6, 12)
                L_RVmax.Text = F_SM.SM_v_stat(6, 6)
            End If
            ' Standard deviation (column 3) is shown only when there are at least two samples.
            If F_SM.nAM < 2 Then L_RPstd.Text = "------" : L_RVstd.Text = "------" Else L_RPstd.Text = F_SM.SM_p_stat(6, 3) : L_RVstd.Text = F_SM.SM_v_stat(6, 3)

            L_ProbeNeeded.Text = F_SM.SM_gsq() + F_SM.nRed
            L_ValidTestsDone.Text = F_SM.nPASS + F_SM.nFAIL

            L_FailPre.Text = F_SM.nPFail
            L_FailVol.Text = F_SM.nVFail
            L_FailPinHole.Text = F_SM.nRed
            L_FailTotal.Text = F_SM.nFAIL

            L_ValidTestNeeded.Text = F_SM.SM_gsq()


            L_MinPre.Text = F_SM.TB_MinP.Text
            L_MinVol.Text = F_SM.TB_MinV.Text


            ' The barcode text is built from the label texts set just above, so this line must
            ' stay after them; the items are separated by line feeds.
            C1BarCode1.Text = "Sample Size - " & L_ProbeNeeded.Text & vbLf & "MP - " & L_RPave.Text & vbLf & "SDP - " & L_RPstd.Text & vbLf & "NCP - " & L_FailPre.Text & vbLf & "Fail Pressure - " & L_MinPre.Text & vbLf & "MV - " & L_RVave.Text & vbLf & "SDV - " & L_RVstd.Text & vbLf & "NCV - " & L_FailVol.Text & vbLf & "Fail Volume - " & L_MinVol.Text

        End If
    End Sub

    ''' <summary>
    ''' Colours the verdict gray when F_SM returns sMORE, green for sPASS and coral otherwise. The
    ''' text adds the remaining count, SM_ptf minus the running heads with a floor of 0, plus the
    ''' running count: SM_ptf 5 with 2 heads running gives "… 3+2".
    ''' </summary>
    Public Sub StatShowRes()
        cRes = F_SM.SM_gre()
        CountRunningHeads()
        L_PassReject.BackColor = If(cRes = F_SM.sMORE, Color.Gray, If(cRes = F_SM.sPASS, Color.LightGreen, Color.Coral))
        L_PassReject.Text = cRes & " " & Math.Max(0, F_SM.SM_ptf() - nRunningsHeads).ToString & "+" & nRunningsHeads.ToString


    End Sub

    Public Sub StatShowHist()    ' 60 Säulen 60px / 0..MaxP ; 80 Säulen 0..MaxV
        Dim l1, l2 As Single
        Dim p, V As Integer
        If Visible Then
            For h As Byte = 0 To F_SM.nKlassenAnzahl
                If F_SM.aKP(h).Done > p Then p = F_SM.aKP(h).Done
                If F_SM.aKV(h).Done > V Then V = F_SM.aKV(h).Done
            Next
            ' Scales bars so that the fullest class is 60 px high: a maximum Done of 12 gives 5 px
            ' per piece. A zero maximum gives a factor of 0 and avoids dividing by zero.
            l1 = If(p > 0, 60 / p, 0) : l2 = If(V > 0, 60 / V, 0)

            ' Draws 81 pixel columns, and each class covers two of them (j = i / 2 truncated), so
            ' classes 0 to 40 are drawn.
            For i As Byte = 0 To 80
                Dim cp, cV As Object
                Dim j As Byte = Int(i / 2)
                ' Picks the first pen when a class has no fails, the second when fails are fewer
                ' than done, and the third when fails reach done.
                cp = If(F_SM.aKP(j).Fails = 0, HPPG, If(F_SM.aKP(j).Fails < F_SM.aKP(j).Done, HPPY, HPPR))
                cV = If(F_SM.aKV(j).Fails = 0, HPVG, If(F_SM.aKV(j).Fails < F_SM.aKV(j).Done, HPVY, HPVR))
                ' Draws the bar up from the bottom at y 60, then the next line fills the rest of
                ' the column to the top with the background pen, which erases the previous bar.
                HP.DrawLine(CType(cp, Pen), i, 60, i, 60 - l1 * F_SM.aKP(j).Done)
                HP.DrawLine(HPPB, i, 60 - l1 * F_SM.aKP(j).Done, i, 0)
                HV.DrawLine(CType(cV, Pen), i, 60, i, 60 - l2 * F_SM.aKV(j).Done)
                HV.DrawLine(HPVB, i, 60 - l2 * F_SM.aKV(j).Done, i, 0)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Counts the heads 1 to 12 whose run flag is set, stores the count in nRunningsHeads and
    ''' returns it. While any head runs, it locks standard selection, the grid and the Break button,
    ''' and fixes the main form's size by setting both limits to the current size; Size(0,0) removes
    ''' the limits again.
    ''' </summary>
    Public Function CountRunningHeads()
        nRunningsHeads = 0
        For i As Byte = 1 To 12 : If run(i) Then nRunningsHeads += 1
        Next
        F_FD.CB_SM.Enabled = (nRunningsHeads = 0)
        F_SM.C1FlexGrid1.Enabled = (nRunningsHeads = 0)
        If nRunningsHeads = 0 Then
            F_.MaximizeBox = True : F_.MinimizeBox = True : F_.MaximumSize = New Size(0, 0) : F_.MinimumSize = New Size(0, 0)
            B_Break.Text = "Break Test"
            B_Break.Enabled = True
            CB_SM.Enabled = True
        Else
            F_.MaximizeBox = False : F_.MinimizeBox = False : F_.MaximumSize = F_.Size : F_.MinimumSize = F_.Size
            B_Break.Text = nRunningsHeads.ToString("##") & " heads running"
            B_Break.Enabled = False
            CB_SM.Enabled = False
        End If
        Return nRunningsHeads
    End Function


    Private Sub F_BT_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then
            ' On show, it recomputes corrections and statistics before the menu is hidden; the "R"
            ' flag in TraChAct toggles recording through MeineSF.
            SetCorrections() : StatShow() : StatShowRes()
            F_.MenuStrip1.Hide()
            If OINI.TraChAct.Contains("R") Then F_.MeineSF("MCL", "RecordOn", 1048576)
        Else
            F_.MenuStrip1.Show()
            If OINI.TraChAct.Contains("R") Then F_.MeineSF("MCL", "Record", 1048576)
        End If
    End Sub

    ''' <summary>
    ''' With Del set, it removes one row per result before adding all rows again. BeginUpdate and
    ''' EndUpdate hold back redraws, and ShowCell scrolls to the last result.
    ''' </summary>
    Public Sub ShowGrid(ByVal Del As Boolean)
        Dim G As Int32
        StatShowHist()
        L_NameOfStandard.Text = F_SM.TB_Name.Text
        L_LotSize.Text = F_SM.TB_Bsize.Text
        C1FlexGrid1.BeginUpdate()
        If Del Then
            For G = 1 To iResAnz
                C1FlexGrid1.RemoveItem()
            Next
        End If
        For F As Integer = 1 To iResAnz
            FlexGridAdd(F)
        Next
        C1FlexGrid1.EndUpdate()
        C1FlexGrid1.ShowCell(iResAnz, 1)
    End Sub

    Public Sub RenewResTableColor() 'Color aktualisiert Auf Absatz-Legend
        ' Resets the analysis and then feeds the results to SM_set in order, so each result's fail
        ' flags reflect the results before it. The statistics are refreshed only after the loop.
        F_SM.SM_reset(F_SM.nScalaP, F_SM.nScalaV)
        L_NameOfStandard.Text = F_SM.TB_Name.Text
        L_LotSize.Text = F_SM.TB_Bsize.Text

        C1FlexGrid1.BeginUpdate()
        For F As UShort = 1 To iResAnz
            F_SM.SM_set(F)             'Voreingestellte Analyse
            AResSetPassFail(F)
            FlexGridColor(F)
        Next

        C1FlexGrid1.EndUpdate()
        StatShow()  '                                11 09 13
        StatShowRes()
        StatShowHist()

    End Sub

    Public Sub FlexGridAdd(ByVal i As UShort)
        ' The row holds a blank first cell, then the index, date, time, formatted pressure,
        ' formatted volume, status and head, so pressure and volume land in columns 4 and 5, which
        ' FlexGridColor styles.
        C1FlexGrid1.AddItem("", i.ToString, aRes(i).Datum, aRes(i).Zeit, F_SM.ForPr(aRes(i).Pressure), F_SM.ForVo(aRes(i).Volume), aRes(i).Status, aRes(i).Head)
        FlexGridColor(i)        'Color aufFlexGrid gemäss Results aktualisieren
    End Sub

    Private Sub FlexGridColor(ByVal i As UShort)
        C1FlexGrid1.SetCellStyle(i, 4, IIf(aRes(i).PassPre, CSfail, CSpass))
        C1FlexGrid1.SetCellStyle(i, 5, IIf(aRes(i).PassVol, CSfail, CSpass))
    End Sub

    Private Sub L_HistVolum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_HistVolum.Click
        StatShowHist()
    End Sub

    Private Sub GB_CurrentMeasurings_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GB_CurrentMeasurings.Enter

    End Sub

    Private Sub L_ER1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_ER1.DoubleClick
        ' Turning the display off also blanks all 12 error labels, so no stale values stay on
        ' screen.
        ShowPressureSpeed = Not ShowPressureSpeed
        If Not ShowPressureSpeed Then
            For i As Byte = 1 To 12
                L_Error(i).Text = ""
            Next
        End If
    End Sub

    Private Sub L_QR_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_QR.MouseEnter
        C1BarCode1.Visible = True
    End Sub

    Private Sub L_QR_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_QR.MouseLeave
        C1BarCode1.Visible = False
    End Sub

    Private Sub L_QR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_QR.Click

        ' Switches between QR Code and Data Matrix, and the label names the type now in use.
        If C1BarCode1.CodeType = C1.BarCode.CodeType.QRCode Then C1BarCode1.CodeType = C1.BarCode.CodeType.DataMatrix : L_QR.Text = "Data Matrix" Else C1BarCode1.CodeType = C1.BarCode.CodeType.QRCode : L_QR.Text = "QR Code"
    End Sub

    Private Sub L_QR_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_QR.DoubleClick
        ' Toggles a quiet zone of 10 on all four sides, using Top alone to decide the current
        ' state.
        If C1BarCode1.QuietZone.Top = 0 Then
            C1BarCode1.QuietZone.Top = 10
            C1BarCode1.QuietZone.Right = 10
            C1BarCode1.QuietZone.Bottom = 10
            C1BarCode1.QuietZone.Left = 10
        Else
            C1BarCode1.QuietZone.Top = 0
            C1BarCode1.QuietZone.Right = 0
            C1BarCode1.QuietZone.Bottom = 0
            C1BarCode1.QuietZone.Left = 0
        End If
    End Sub

    Private Sub L_HistPress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_HistPress.Click
        StatShowHist()
    End Sub

    Private Sub SplitContainer1_ClientSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SplitContainer1.ClientSizeChanged
        SC_SplitterDistance()
    End Sub

    Private Sub SC_SplitterDistance()
        If Visible Then
            ' Gives 50 px plus 23 px per head; 4 heads give 142.
            SplitContainer1.SplitterDistance = 50 + 23 * OINI.NumberOfHeads
        End If
    End Sub

    Private Sub B_Break_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Break.Click
        LAdd("<TE><Break>")
        ' Hiding the form raises VisibleChanged, which shows the main menu again.
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Chart1Key moves from 18 to 16 on Shift, from 16 to 17 on Ctrl and from 17 to 18 on Shift.
    ''' Only mode 17 highlights the X axis, shows the key letters in its title and turns on
    ''' automatic ticks.
    ''' </summary>
    Private Sub C1Chart1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles C1Chart1.KeyDown
        'Rakurs 16 Vergrösserung
        'Verschiebung 17
        'Fläche bearbeiten 18
        If Chart1Key = 18 And e.KeyCode = Keys.ShiftKey Then Chart1Key = 16
        If Chart1Key = 16 And e.KeyCode = Keys.ControlKey Then Chart1Key = 17
        If Chart1Key = 17 And e.KeyCode = Keys.ShiftKey Then Chart1Key = 18
        C1Chart1.ChartArea.AxisX.ForeColor = If(Chart1Key = 17, Color.Lime, Color.White)
        C1Chart1.ChartArea.AxisX.Text = If(Chart1Key = 17, "yx" + StrDup(70, " ") + "Volume [liter]" + StrDup(70, " ") + "nm", "Volume [liter]")
        If Chart1Key = 17 Then C1Chart1.ChartArea.AxisX.AutoMajor = True : C1Chart1.ChartArea.AxisX.AutoMinor = True Else C1Chart1.ChartArea.AxisX.AutoMajor = False : C1Chart1.ChartArea.AxisX.AutoMinor = False


    End Sub


    ''' <summary>
    ''' In mode 17, y lowers the axis minimum but not below 0, x raises it, n lowers the maximum,
    ''' and m raises it without limit. x and n keep the span at least 1: with min 3 and max 5, x
    ''' gives 4, and a second x is refused.
    ''' </summary>
    Private Sub C1Chart1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C1Chart1.KeyPress
        If Chart1Key = 17 Then
            If e.KeyChar = "y" And VolumMin >= 1 Then VolumMin -= 1 : C1Chart1.ChartArea.AxisX.Min = VolumMin
            If e.KeyChar = "x" And VolumMax - VolumMin >= 2 Then VolumMin += 1 : C1Chart1.ChartArea.AxisX.Min = VolumMin
            If e.KeyChar = "n" And VolumMax - VolumMin >= 2 Then VolumMax -= 1 : C1Chart1.ChartArea.AxisX.Max = VolumMax
            If e.KeyChar = "m" Then VolumMax += 1 : C1Chart1.ChartArea.AxisX.Max = VolumMax
        End If
    End Sub

    ''' <summary>
    ''' The series index is TabIndex / 2 converted to Byte, so TabIndex 6 selects series 3. Checked
    ''' gives size and thickness 5, otherwise 1. A right click toggles between a solid line and
    ''' circle markers.
    ''' </summary>
    Private Sub CB_Mark1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CB_Mark1.MouseUp, CB_Mark2.MouseClick, CB_Mark3.MouseClick, CB_Mark4.MouseClick, CB_Mark5.MouseClick, CB_Mark6.MouseClick, CB_Mark7.MouseClick, CB_Mark8.MouseClick, CB_Mark9.MouseClick, CB_Mark10.MouseClick, CB_Mark11.MouseClick, CB_Mark12.MouseClick
        Dim i As Byte = sender.Tabindex / 2
        M(i).SymbolStyle.Size = IIf(sender.checked, 5, 1)
        M(i).LineStyle.Thickness = IIf(sender.checked, 5, 1)
        If e.Button = MouseButtons.Right Then
            If M(i).LineStyle.Pattern = LinePatternEnum.Solid Then
                M(i).LineStyle.Pattern = LinePatternEnum.None
                M(i).SymbolStyle.Shape = SymbolShapeEnum.Circle
            Else
                M(i).LineStyle.Pattern = LinePatternEnum.Solid
                M(i).SymbolStyle.Shape = SymbolShapeEnum.None
            End If
        End If
    End Sub

    ''' <summary>
    ''' Class width is nScalaP / nKlassenAnzahl and the class is x / nKSW truncated; with a width of
    ''' 1.5 and class 4 the tooltip reads "6 -&lt; 7.5". From x 80 on it shows "&gt; ", and it is
    ''' set only when lHistOK is true and the class is in range.
    ''' </summary>
    Private Sub L_HistPress_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L_HistPress.MouseMove
        Dim x As Integer = e.X
        Dim w As Single = F_SM.nScalaP / F_SM.nKlassenAnzahl
        Dim k As Byte = Int(x / nKSW)
        Dim s As String = If(x < 80, (w * k).ToString & " -< " & (w * (k + 1)).ToString, "> " & (w * k).ToString)
        If 0 <= k And k <= F_SM.nKlassenAnzahl And F_SM.lHistOK Then
            C1SuperTooltip1.SetToolTip(L_HistPress, "Pressure Histogram. Class: " & s & " kPa - " & F_SM.aKP(k).Done.ToString & " pieces")
        End If
    End Sub


End Class
