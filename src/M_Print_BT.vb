''' <summary>
''' Builds the sections of a printed test report inside a C1PrintDocument: a summary statistics
''' block, a per-head comparison table, a grid of single results, a pressure/volume histogram and a
''' calibration report read from a file. Each Drucke method builds its own RenderArea from text or
''' drawings placed at X/Y positions. It colours the area's background when BC is set, appends the
''' area to the document body and registers it as an outline entry. The module-level Text and
''' TextStat arrays are shared: SetTextStat fills them from whatever data set F_SM currently holds,
''' so F_SM must be loaded before any method that calls SetTextStat. DruckeEHeadCompare reloads F_SM
''' once per head and finishes by loading every result back into it.
''' </summary>
Module M_Print_BT

    ''' <summary>
    ''' Eighteen cells (0..17) read as a 6-row by 3-column grid, where cell index = row * 3 +
    ''' column; empty strings at 2 and 17 leave those cells blank.
    ''' </summary>
    Private ReadOnly Text(17) As String         'Texte für Statistik
    ''' <summary>
    ''' SetTextStat fills only indices 1..19; index 0 is never assigned or read.
    ''' </summary>
    Private ReadOnly TextStat(19) As String      'Textvariablen für Statistik-Seiten

    ''' <summary>
    ''' Refreshes the texts via SetTextStat and then places the 18 cells on a grid with columns 60
    ''' units apart. The first grid row sits two row heights down, below the title and dash lines
    ''' added first.
    ''' </summary>
    Sub DruckeTestStatis(C1PD As C1.C1Preview.C1PrintDocument, BC As Boolean)

        ' BC Background Color (Alternating Row Color) considered

        Dim f1 As New Font("Courier New", 8)
        Dim f2 As New Font("Courier New Bold", 19)
        Dim i As Byte, x As Byte, nText As Byte
        Dim Text1 As C1.C1Preview.RenderText

        Dim ra_e As New C1.C1Preview.RenderArea
        ra_e.Style.Font = f1
        ra_e.Children.Add(New C1.C1Preview.RenderText("Statistic for test standard: " & F_FD.CB_SM.Text & vbNewLine))
        ra_e.Children.Add(New C1.C1Preview.RenderText(StrDup(98, "-") & vbNewLine))

        ' The row pitch scales with the font height, so changing f1 changes the vertical spacing
        ' of the grid with it.
        Const Zv As Double = 0.2768392370572207
        Dim dx As Single = Zv * ra_e.Style.Font.Height
        SetTextStat()

        For i = 0 To 5
            For x = 0 To 2
                ' Cell index from row and column; for example, row 4, column 2 gives 4 * 3 + 2 =
                ' 14, the cell that holds the result from SM_gre.
                nText = i * 3 + x
                Text1 = New C1.C1Preview.RenderText(Text(nText))
                ' Only the result cell gets the large bold font: green for exactly "PASS", red for
                ' exactly "FAIL", black for any other text. It is also nudged 0.5 units left, so
                ' in column 2 it sits at 2 * 60 - 0.5 = 119.5.
                If nText = 14 Then
                    Text1.Style.Font = f2
                    Text1.Style.TextColor = Color.Black
                    If Text(nText) = "FAIL" Then Text1.Style.TextColor = Color.Red
                    If Text(nText) = "PASS" Then Text1.Style.TextColor = Color.Green
                    Text1.X = x * 60 - 0.5
                Else
                    Text1.X = x * 60
                End If
                Text1.Y = (2 + i) * dx
                ra_e.Children.Add(Text1)
            Next
        Next

        ' With BC the area gets a light tint, otherwise plain white, so callers can alternate
        ' section colours.
        ra_e.Style.BackColor = If(BC, Color.FromArgb(255, 240, 240, 255), Color.White)
        ra_e.Style.Spacing.Bottom = 3
        C1PD.Body.Children.Add(ra_e)
        C1PD.Outlines.Add("Statistic", ra_e)

    End Sub

    ''' <summary>
    ''' Reads the current F_SM state and rewrites both module arrays. Every caller that prints
    ''' TextStat or Text must call this after F_SM holds the data set to be shown.
    ''' </summary>
    Sub SetTextStat()

        '######################################################################
        '############### Erzeugt Ausgabetexte der Statistikdaten ##############
        '######################################################################

        TextStat(1) = rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_p_stat(6, 1)))        'Mittelwert Druck
        TextStat(2) = rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_v_stat(6, 1)))        'Mittelwert Volumen
        ' Standard deviation needs at least two measurements, so it uses nAM < 2 rather than nAM =
        ' 0.
        TextStat(3) = rb(6, IIf(F_SM.nAM < 2, "------", F_SM.SM_p_stat(6, 3)))        'Std Abw Druck
        TextStat(4) = rb(6, IIf(F_SM.nAM < 2, "------", F_SM.SM_v_stat(6, 3)))        'Std Abw Volum
        TextStat(5) = rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_p_stat(6, 5)))          'Minimum Druck
        TextStat(6) = rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_v_stat(6, 5)))          'Minimum Volumen
        TextStat(7) = rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_p_stat(6, 12)))           'Median Druck
        TextStat(8) = rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_v_stat(6, 12)))           'Median Volumen
        TextStat(9) = rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_p_stat(6, 6)))            'Maximum Druck
        TextStat(10) = rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_v_stat(6, 6)))           'Maximum Volumen
        TextStat(11) = rb(6, F_SM.SM_gsq() + F_SM.nRed)                            'Prüfmenge FAIL+PASS
        TextStat(12) = rb(6, F_SM.nPASS + F_SM.nFAIL)                           'gültige Prüfungen
        TextStat(13) = rb(6, F_SM.nPFail)                                       'Anzahl Fail Druck
        TextStat(14) = rb(6, F_SM.nVFail)                                       'Anzahl Fail Volumen
        TextStat(15) = rb(6, F_SM.nRed)                                         'Anzahl Fail Defekt Nadeloch
        TextStat(16) = rb(6, F_SM.nFAIL)                                        'Anzahl Fail Defekt Gesamt
        TextStat(17) = rb(6, F_SM.SM_gsq())                                     'gültige Stichproben Anzahl
        TextStat(18) = rb(6, F_SM.TB_MinP.Text)                                 'Min.Druck "6 Zeichen rechts-bündig"
        TextStat(19) = rb(6, F_SM.TB_MinV.Text)                                 'Min.Volumen "6 Zeichen rechts-bündig"

        ' The order interleaves the three grid columns. Column 0 holds pressure | volume
        ' statistics, column 1 holds counts, and column 2 holds required counts, limits and the
        ' result in cell 14.
        Text(0) = "            Pressure | Volume"
        Text(1) = "Probe needed Tests   :" & TextStat(11)
        Text(2) = ""
        Text(3) = "Average      :" & TextStat(1) & " | " & TextStat(2)
        Text(4) = "Valid Tests done     :" & TextStat(12)
        Text(5) = "Valid Tests needed   :" & TextStat(17)
        Text(6) = "St. Deviation:" & TextStat(3) & " | " & TextStat(4)
        Text(7) = "Condoms fail Pressure:" & TextStat(13)
        Text(8) = "Min. for Pressure    :" & TextStat(18)
        Text(9) = "Minimum      :" & TextStat(5) & " | " & TextStat(6)
        Text(10) = "Condoms fail Volume  :" & TextStat(14)
        Text(11) = "Min. for Volume      :" & TextStat(19)
        Text(12) = "Median       :" & TextStat(7) & " | " & TextStat(8)
        Text(13) = "Condoms fail Pin-Hole:" & TextStat(15)
        Text(14) = F_SM.SM_gre()
        Text(15) = "Maximum      :" & TextStat(9) & " | " & TextStat(10)
        Text(16) = "Condoms fail Total   :" & TextStat(16)
        Text(17) = ""

    End Sub

    ''' <summary>
    ''' First marks which heads 1..12 occur in the results, then writes the label column, then one
    ''' value column per used head. Afterwards F_SM is reset and fed every result again, so later
    ''' sections see the full data set rather than the last head's subset.
    ''' </summary>
    Sub DruckeEHeadCompare(C1PD As C1.C1Preview.C1PrintDocument, BC As Boolean)

        ' BC Background Color (Alternating Row Color) considered

        Dim i As Short, x As Short, iHeadNr As Byte, dy As Single
        ' Sized 0..12 so a head number can index the array directly; slot 0 stays unused.
        Dim bUsed(12) As Boolean, iCount(12) As Short
        Dim f1 As New Font("Courier New", 7)
        dy = 0.28574642816964785 * f1.Height

        Dim ra_e As New C1.C1Preview.RenderArea

        For i = 1 To F_TE.iResAnz
            iHeadNr = F_TE.aRes(i).Head
            ' Head numbers outside 1..12, such as 0 or 13, are not marked and therefore never get
            ' a column.
            If iHeadNr >= 1 And iHeadNr <= 12 Then bUsed(iHeadNr) = True
        Next

        ' Nr = 0 selects the label column at X = 0.
        DruckeEHeadCompareOut(ra_e, dy, 0)

        For iHeadNr = 1 To 12
            If bUsed(iHeadNr) Then

                ' Clears F_SM with its current pressure and volume scales before it receives only
                ' this head's results.
                F_SM.SM_reset(F_SM.nScalaP, F_SM.nScalaV)

                For i = 1 To F_TE.iResAnz
                    ' In a single-line If, both statements after Then, including the one after the
                    ' colon, run only when the head matches.
                    If F_TE.aRes(i).Head = iHeadNr Then iCount(iHeadNr) += 1 : F_SM.SM_set(i)
                Next

                DruckeEHeadCompareOut(ra_e, dy, iHeadNr)

            End If
        Next

        ' Reloads all results, in index order, after the per-head passes have replaced F_SM's
        ' contents.
        F_SM.SM_reset(F_SM.nScalaP, F_SM.nScalaV)
        For i = 1 To F_TE.iResAnz
            F_SM.SM_set(i)
        Next

        ' Row 18 lies below the last statistics row, 16, and counts every saved result regardless
        ' of head.
        ra_e.Children.Add(New C1.C1Preview.RenderText("Saved tests in file   [#]:" & F_TE.iResAnz.ToString) With {.X = 0, .Y = 18 * dy})

        ra_e.Style.Font = f1
        ra_e.Style.BackColor = If(BC, Color.FromArgb(255, 255, 240, 255), Color.White)
        ra_e.Style.Spacing.Bottom = "3mm"
        C1PD.Body.Children.Add(ra_e)
        C1PD.Outlines.Add("Statistic of each head", ra_e)

    End Sub

    ''' <summary>
    ''' Nr = 0 writes the labels; any other Nr writes that head's values at X = 28 + Nr * 11.7, for
    ''' example 39.7 for head 1 and 168.4 for head 12. Rows 1..10 hold paired kPa/liter statistics,
    ''' row 11 is a gap, rows 12..16 hold counts, and row 0 holds the head title. The value rows
    ''' must line up with the label rows drawn when Nr = 0.
    ''' </summary>
    Sub DruckeEHeadCompareOut(ByRef ra As C1.C1Preview.RenderArea, h As Single, Nr As Byte)

        Dim dx As Single = If(Nr = 0, 0, 28 + Nr * 11.7)

        If Nr = 0 Then

            ra.Children.Add(New C1.C1Preview.RenderText("Average             [kPa]:") With {.X = dx, .Y = 1 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("                  [liter]:") With {.X = dx, .Y = 2 * h})

            ra.Children.Add(New C1.C1Preview.RenderText("St. Deviation       [kPa]:") With {.X = dx, .Y = 3 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("                  [liter]:") With {.X = dx, .Y = 4 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("Minimum             [kPa]:") With {.X = dx, .Y = 5 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("                  [liter]:") With {.X = dx, .Y = 6 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("Median              [kPa]:") With {.X = dx, .Y = 7 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("                  [liter]:") With {.X = dx, .Y = 8 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("Maximum             [kPa]:") With {.X = dx, .Y = 9 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("                  [liter]:") With {.X = dx, .Y = 10 * h})

            ra.Children.Add(New C1.C1Preview.RenderText("Valid measurements    [#]:") With {.X = dx, .Y = 12 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("Condoms fail Pressure [#]:") With {.X = dx, .Y = 13 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("Condoms fail Volume   [#]:") With {.X = dx, .Y = 14 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("Condoms fail Pin-Hole [#]:") With {.X = dx, .Y = 15 * h})
            ra.Children.Add(New C1.C1Preview.RenderText("Condoms fail Total    [#]:") With {.X = dx, .Y = 16 * h})

        Else

            ' Recomputes TextStat from F_SM, which the caller has just loaded with only this
            ' head's results. TextStat(11) and TextStat(17) are computed but not printed in this
            ' table.
            SetTextStat()

            ' The number is padded on the left to two characters, e.g. head 5 prints "Head 5" and head
            ' 10 "Head10".
            ra.Children.Add(New C1.C1Preview.RenderText("Head" & Nr.ToString().PadLeft(2)) With {.X = dx, .Y = 0 * h})

            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(1)) With {.X = dx, .Y = 1 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(2)) With {.X = dx, .Y = 2 * h})

            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(3)) With {.X = dx, .Y = 3 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(4)) With {.X = dx, .Y = 4 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(5)) With {.X = dx, .Y = 5 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(6)) With {.X = dx, .Y = 6 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(7)) With {.X = dx, .Y = 7 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(8)) With {.X = dx, .Y = 8 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(9)) With {.X = dx, .Y = 9 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(10)) With {.X = dx, .Y = 10 * h})

            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(12)) With {.X = dx, .Y = 12 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(13)) With {.X = dx, .Y = 13 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(14)) With {.X = dx, .Y = 14 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(15)) With {.X = dx, .Y = 15 * h})
            ra.Children.Add(New C1.C1Preview.RenderText(TextStat(16)) With {.X = dx, .Y = 16 * h})

        End If

    End Sub

    ''' <summary>
    ''' Lists results whose Status is "-" across three side-by-side columns at X 0, 60 and 120,
    ''' filling left to right and wrapping to a new row after every third printed result. Pressure
    ''' and volume are separate text pieces laid over the row so that each can be styled on its own.
    ''' UB_SrNPa forces the section onto a new page.
    ''' </summary>
    Sub DruckeSinResults(C1PD As C1.C1Preview.C1PrintDocument, BC As Boolean, UB_SrNPa As Boolean)

        ' BC Background Color (Alternating Row Color) considered

        Dim f1 As New Font("Courier New", 5)
        Dim f2 As New Font("Courier New", 5, FontStyle.Bold Or FontStyle.Underline)
        Dim i As Short, iRow As Short, iCol As Short
        Dim x(2) As Single
        Dim sLine As String

        Dim dy As Single = 0.28574642816964785 * f1.Height
        ' Per-character step for the 5-point font. Offsets 24 and 33 in this unit match the
        ' character positions of the Pressure and Volume slots in the row text.
        Const dxZ As Single = 1.1007777

        Dim t As C1.C1Preview.RenderText
        Dim ra_e As New C1.C1Preview.RenderArea

        Dim Text1 As String = " No|      Date|    Time|Pressure|  Volume|S| K"
        Dim Text2 As String = "----------------------------------------------"

        iRow = 0
        iCol = 0

        x(0) = 0 : x(1) = 60 : x(2) = 120

        t = New C1.C1Preview.RenderText(Text1) With {.X = x(0), .Y = 0 * dy}
        ra_e.Children.Add(t)

        t = New C1.C1Preview.RenderText(Text1) With {.X = x(1), .Y = 0 * dy}
        ra_e.Children.Add(t)

        t = New C1.C1Preview.RenderText(Text1) With {.X = x(2), .Y = 0 * dy}
        ra_e.Children.Add(t)

        t = New C1.C1Preview.RenderText(Text2) With {.X = x(0), .Y = 1 * dy}
        ra_e.Children.Add(t)

        t = New C1.C1Preview.RenderText(Text2) With {.X = x(1), .Y = 1 * dy}
        ra_e.Children.Add(t)

        t = New C1.C1Preview.RenderText(Text2) With {.X = x(2), .Y = 1 * dy}
        ra_e.Children.Add(t)


        ' Results are stored 1-based, from 1 to iResAnz.
        i = 1
        While i <= F_TE.iResAnz
            If F_TE.aRes(i).Status = "-" Then

                ' The result number is zero-padded to three digits (7 prints as "007"), the date
                ' is right-aligned in 10 characters and the time in 8, so the row matches the
                ' header's column widths.
                sLine = String.Format("{0:000}|{1,10}|{2,8:hh:mm:ss}",
                                      i, F_TE.aRes(i).Datum, ForTime(F_TE.aRes(i).Zeit))
                ' The two 8-space gaps are placeholders: "007|" plus 10 plus "|" plus 8 plus "|"
                ' puts pressure at character 24 and, after 8 more plus "|", volume at 33. That is
                ' where sLine2 and sLine3 are overlaid. Head is printed as two digits, so head 3
                ' becomes "03".
                sLine = sLine & String.Format("|        |        |{0,1}|{1:00}",
                                              F_TE.aRes(i).Status, F_TE.aRes(i).Head)

                Dim sLine1 As New C1.C1Preview.RenderText(sLine) With {.Y = (iRow + 2) * dy, .X = x(iCol)}
                t = sLine1
                ra_e.Children.Add(t)

                sLine = String.Format("{0,8}", F_SM.ForPr(F_TE.aRes(i).Pressure))
                Dim sLine2 As New C1.C1Preview.RenderText(sLine) With {.Y = (iRow + 2) * dy, .X = x(iCol) + 24 * dxZ}
                t = sLine2
                ' A True flag prints the value bold, underlined and red; otherwise the area's
                ' default font applies.
                If F_TE.aRes(i).PassPre = True Then
                    t.Style.Font = f2
                    t.Style.TextColor = Color.Red
                End If
                ra_e.Children.Add(t)

                sLine = String.Format("{0,8}", F_SM.ForVo(F_TE.aRes(i).Volume))
                Dim sLine3 As New C1.C1Preview.RenderText(sLine) With {.Y = (iRow + 2) * dy, .X = x(iCol) + 33 * dxZ}
                t = sLine3
                If F_TE.aRes(i).PassVol = True Then
                    t.Style.Font = f2
                    t.Style.TextColor = Color.Red
                End If
                ra_e.Children.Add(t)

                ' Only printed results advance the column, so skipped results leave no gaps in the
                ' grid.
                iCol += 1

            End If

            i += 1
            ' Checked on every loop pass, but it only fires right after the third column has been
            ' filled.
            If iCol > 2 Then iCol = 0 : iRow += 1

        End While

        ra_e.BreakBefore = If(UB_SrNPa = True, C1.C1Preview.BreakEnum.Page, C1.C1Preview.BreakEnum.None)
        ra_e.Style.BackColor = If(BC, Color.FromArgb(255, 255, 255, 240), Color.White)
        ra_e.Style.Font = f1
        ra_e.Style.Spacing.Bottom = "3mm"

        C1PD.Body.Children.Add(ra_e)
        C1PD.Outlines.Add("Single Results", ra_e)

    End Sub

    ''' <summary>
    ''' Draws both histograms on a single RenderGraphics measured in millimetres. The 172 mm frame
    ''' is split at its centre into a pressure half and a volume half, each with an inner plot box.
    ''' Every class 0..nKlassenAnzahl becomes a bar whose height is its Done count: green when the
    ''' class has no Fails, red otherwise. A red vertical line marks each limit, and HistoHoehe sets
    ''' the frame height.
    ''' </summary>
    Sub DruckeHistogramm(C1PD As C1.C1Preview.C1PrintDocument, BC As Boolean, UB_SrNPa As Boolean, HistoHoehe As Short)

        ' BC Background Color (Alternating Row Color) considered

        Dim s As String, stext As Single, i As Integer, v As Integer, ns As Single, j As Integer
        Dim Graph1 As C1.C1Preview.RenderGraphics
        Dim RA As C1.C1Preview.RenderArea
        Dim f1 As New Font("Courier New", 10)
        Dim f2 As New Font("Courier New", 7)
        Dim w1 As Single, dx As Single, dy As Single
        Dim sx As Single, sy As Single, x1 As Single, y1 As Single
        Dim brush As Brush = Brushes.Black
        Dim sf As New StringFormat()
        Dim t1 As String, t2 As String, t3 As String
        Dim dpz As Single, dpm As Single
        Const d As Single = 0.5
        Dim x01 As Single = 0 + d, x02 As Single = 172 + d
        Dim y01 As Single = 0 + d, y02 As Single = HistoHoehe + d
        Dim p1 As Single, p2 As Single, pc As Single, ph As Single, yb As Single
        Dim pa1 As Single, pa2 As Single, pa3 As Single, y2 As Single
        Dim pm1 As Single, pm2 As Single

        Dim p0 As New Pen(Color.Black, 0.3)

        t1 = "Pieces"
        t2 = "Pressure [kPa]"
        t3 = "Volume [l]"

        '######################################################################
        '--- create a RenderArea
        '######################################################################

        Graph1 = New C1.C1Preview.RenderGraphics
        RA = New C1.C1Preview.RenderArea
        Graph1.Graphics.PageUnit = GraphicsUnit.Millimeter
        stext = Graph1.Graphics.MeasureString("X", f1).Height
        x01 = d
        x02 = 172 + d
        ' Worked numbers: pc = (0.5 + 172.5) / 2 = 86.5 and ph = 86. The plot boxes then run from
        ' pa1 = 6.52 to pa2 = 83.92 (pressure) and from pa3 = 92.52 to pm2 = 169.92 (volume),
        ' which leaves 7% of each half on the left for the axis labels.
        pc = (x01 + x02) / 2
        ph = pc - x01
        ' sx temporarily holds the frame height; from the scale step onward it is reused as
        ' millimetres per piece.
        sx = y02 - y01
        pa1 = x01 + ph * 0.07
        pa2 = x01 + ph * 0.97
        pa3 = pc + ph * 0.07
        pm2 = pc + ph * 0.97

        ' The plot boxes stop 1.2 text heights above the frame bottom, leaving room for the axis
        ' titles, and start half a text height below the top.
        y1 = y02 - stext * 1.2
        y2 = y01 + stext * 0.5
        dy = sx * 0.02
        Graph1.Graphics.DrawLine(Pens.White, pc, y01, pc, y02 + d)
        Graph1.Graphics.DrawLine(p0, x01, y01, x02, y01)
        Graph1.Graphics.DrawLine(p0, x01, y02, x02, y02)
        Graph1.Graphics.DrawLine(p0, x01, y01, x01, y02)
        Graph1.Graphics.DrawLine(p0, pc, y01, pc, y02)
        Graph1.Graphics.DrawLine(p0, x02, y01, x02, y02)
        Graph1.Graphics.DrawLine(p0, pa1, y2, pa2, y2)
        Graph1.Graphics.DrawLine(p0, pa1, y1, pa2, y1)
        Graph1.Graphics.DrawLine(p0, pa1, y2, pa1, y1)
        Graph1.Graphics.DrawLine(p0, pa2, y2, pa2, y1)
        Graph1.Graphics.DrawLine(p0, pa3, y2, pm2, y2)
        Graph1.Graphics.DrawLine(p0, pa3, y1, pm2, y1)
        Graph1.Graphics.DrawLine(p0, pa3, y2, pa3, y1)
        Graph1.Graphics.DrawLine(p0, pm2, y2, pm2, y1)
        ' Both maxima start at 1, so the scale divisions below never divide by zero and an empty
        ' histogram still gets a one-piece axis.
        Dim mx As Integer = 1, v1 As Integer = 1
        Dim sp As New Pen(Brushes.Green), sp2 As New Pen(Brushes.Red), sp3 As New Pen(Brushes.Black)
        sp.Width = 0.1 : sp2.Width = 0.1 : sp3.Width = 0.1
        For i = 0 To F_SM.nKlassenAnzahl
            If F_SM.aKP(i).Done > mx Then mx = F_SM.aKP(i).Done
            If F_SM.aKV(i).Done > v1 Then v1 = F_SM.aKV(i).Done
        Next i
        ' There are nKlassenAnzahl + 1 classes across the box; with 40, for example, each pressure
        ' bar is 77.4 / 41 ≈ 1.89 mm wide.
        dpz = (pa2 - pa1) / (F_SM.nKlassenAnzahl + 1)
        dpm = (pm2 - pa3) / (F_SM.nKlassenAnzahl + 1)
        ' Millimetres per pressure unit for the limit line. The 77.4 mm box gives about 18.9 mm
        ' per unit, so LimitPress 1.5 would land near 6.52 + 28.3 = 34.8 mm.
        pm1 = CSng((pa2 - pa1) / 4.1)
        ' Millimetres per volume unit: 77.4 / 82 ≈ 0.94 mm, multiplied by LimitVolum below.
        w1 = (pm2 - pa3) / 82
        ' Vertical scale that makes the tallest class reach the top of the box; for mx = 20, each
        ' piece takes one twentieth of the box height.
        sx = (y1 - y2) / mx
        sy = (y1 - y2) / v1
        For i = 0 To F_SM.nKlassenAnzahl
            p1 = pa1 + dpz * i
            p2 = p1 + dpz
            yb = y1
            y01 = y1 - sx * F_SM.aKP(i).Done
            If F_SM.aKP(i).Done > 0 Then
                Dim p3 As Pen
                p3 = If(F_SM.aKP(i).Fails = 0, sp, sp2)
                ' The bar is drawn as two side walls, then one horizontal line and one diagonal
                ' per piece, so individual pieces can be counted inside the bar.
                Graph1.Graphics.DrawLine(p3, p1, yb, p1, y01)
                Graph1.Graphics.DrawLine(p3, p2, yb, p2, y01)
                For j = 1 To F_SM.aKP(i).Done
                    y01 = y1 - sx * j
                    Graph1.Graphics.DrawLine(p3, p1, y01 + sx, p2, y01)
                    Graph1.Graphics.DrawLine(p3, p1, y01, p2, y01)
                Next j
            End If

            ' True when i is a multiple of 10, including 0, so a tick marks every tenth class.
            If (i / 10 = Int(i / 10)) Then _
                Graph1.Graphics.DrawLine(sp3, p1, yb, p1, yb + 1)
            ' The end label sits centred on the left edge of the last class.
            If i = F_SM.nKlassenAnzahl Then _
                Graph1.Graphics.DrawString(4, f2, brush, p1 - Graph1.Graphics.MeasureString("4", f2).Width / 2, yb + 1)

        Next i

        p1 = pa1
        ' Only the top of the count axis is labelled, with mx; the loop below adds unlabelled
        ' ticks every 10 pieces from 0.
        y01 = y1 - sx * mx
        Graph1.Graphics.DrawLine(sp3, p1, y01, p1 - 1, y01)
        Graph1.Graphics.DrawString(mx.ToString, f2, brush, p1 - 0.4 - Graph1.Graphics.MeasureString(mx, f2).Width, y01 - Graph1.Graphics.MeasureString(mx, f2).Height / 2)
        For i = 0 To mx Step 10
            y01 = y1 - sx * i
            Graph1.Graphics.DrawLine(sp3, p1, y01, p1 - 1, y01)
        Next

        ' Red line at the pressure limit, measured from the left edge of the box and running the
        ' full box height.
        p1 = pa1 + pm1 * F_SM.LimitPress : yb = y1
        Graph1.Graphics.DrawLine(sp2, p1, yb, p1, y2)

        For i = 0 To F_SM.nKlassenAnzahl
            p1 = pa3 + dpm * i
            p2 = p1 + dpm
            yb = y1
            y01 = y1 - sy * F_SM.aKV(i).Done
            If F_SM.aKV(i).Done > 0 Then
                Dim p3 As Pen
                p3 = If(F_SM.aKV(i).Fails = 0, sp, sp2)
                Graph1.Graphics.DrawLine(p3, p1, yb, p1, y01)
                Graph1.Graphics.DrawLine(p3, p2, yb, p2, y01)
                For j = 1 To F_SM.aKV(i).Done
                    y01 = y1 - sy * j
                    Graph1.Graphics.DrawLine(p3, p1, y01 + sy, p2, y01)
                    Graph1.Graphics.DrawLine(p3, p1, y01, p2, y01)
                Next j
            End If
            ' The volume axis ticks every fifth class instead of every tenth.
            If (i / 5 = Int(i / 5)) Then _
                Graph1.Graphics.DrawLine(sp3, p1, yb, p1, yb + 1)

            If i = F_SM.nKlassenAnzahl Then _
                Graph1.Graphics.DrawString(80, f2, brush, p1 - Graph1.Graphics.MeasureString("80", f2).Width / 2, yb + 1)

        Next i
        p1 = pa3
        y01 = y1 - sy * v1
        Graph1.Graphics.DrawLine(sp3, p1, y01, p1 - 1, y01)
        Graph1.Graphics.DrawString(v1.ToString, f2, brush, p1 - 0.4 - Graph1.Graphics.MeasureString(v1, f2).Width, y01 - Graph1.Graphics.MeasureString(v1, f2).Height / 2)
        For i = 0 To v1 Step 10
            y01 = y1 - sy * i
            Graph1.Graphics.DrawLine(sp3, p1, y01, p1 - 1, y01)
        Next

        ' Red line at the volume limit, placed with w1 from the left edge of the volume box.
        p1 = pa3 + w1 * F_SM.LimitVolum : yb = y1
        Graph1.Graphics.DrawLine(sp2, p1, yb, p1, y2)

        ns = CSng(Graph1.Graphics.MeasureString(t2, f1).Width / 2)
        Graph1.Graphics.DrawString(t2, f1, brush, (x01 + pc) / 2 - ns, y02 - stext)
        ns = CSng(Graph1.Graphics.MeasureString(t3, f1).Width / 2)
        Graph1.Graphics.DrawString(t3, f1, brush, (pc + x02) / 2 - ns, y02 - stext)

        ns = CSng(Graph1.Graphics.MeasureString(t1, f1).Width / 2)
        ' The Y position is the vertical centre of the box plus half the measured title width, and
        ' the same text is used for both halves.
        DrawRotatedText(Graph1.Graphics, x01, (y1 + y2) / 2 + ns, 270, t1, f1, Brushes.Black)
        DrawRotatedText(Graph1.Graphics, pc, (y1 + y2) / 2 + ns, 270, t1, f1, Brushes.Black)
        RA.BreakBefore = If(UB_SrNPa, C1.C1Preview.BreakEnum.Page, C1.C1Preview.BreakEnum.None)
        RA.Style.BackColor = If(BC, Color.FromArgb(255, 240, 255, 255), System.Drawing.Color.White)
        RA.Style.Spacing.Bottom = "3mm"
        RA.Children.Add(Graph1)
        C1PD.Body.Children.Add(RA)
        C1PD.Outlines.Add("Histogram", RA)

    End Sub

    Sub DruckeCal(C1PD As C1.C1Preview.C1PrintDocument, BC As Boolean)

        Dim v1 As String, txtParts() As String, strZeile() As String, aCalZeilen() As String

        v1 = System.IO.File.ReadAllText(M_Var_LAB.CalibPath & M_Var_LAB.CalFileName)

        aCalZeilen = Split(v1, vbCrLf)
        ' The file must contain "[Description]" followed by CRLF; otherwise Split returns a single
        ' element and index 1 throws. Only the text between the first and any second marker is
        ' used.
        strZeile = Split(Split(v1, "[Description]" & vbCrLf)(1), vbCrLf)

        Dim ra0 As New C1.C1Preview.RenderArea
        Dim t0 As C1.C1Preview.RenderText
        Dim ra1 As C1.C1Preview.RenderArea
        Dim t1 As C1.C1Preview.RenderText
        Dim v2() As String
        Dim i As Byte, j As Byte

        ra0.Style.Font = New Font("Arial", 16, FontStyle.Bold)
        t0 = New C1.C1Preview.RenderText("Report-Calibration-Burst: " & aCalZeilen(12))
        ra0.Children.Add(t0)
        ra0.Style.BackColor = If(BC, Color.FromArgb(255, 240, 255, 255), System.Drawing.Color.White)
        ra0.Style.Spacing.Top = "3mm"
        ra0.Style.Spacing.Bottom = "6mm"
        C1PD.Body.Children.Add(ra0)
        C1PD.Outlines.Add("Head Line", ra0)

        ra1 = New C1.C1Preview.RenderArea
        ra1.Style.Font = New Font("Courier New", 10)
        For i = 0 To strZeile.Length - 1
            t1 = New C1.C1Preview.RenderText(strZeile(i) & vbCrLf)
            ra1.Children.Add(t1)
        Next
        ra1.Style.BackColor = If(BC, Color.FromArgb(255, 255, 240, 240), System.Drawing.Color.White)
        ra1.Style.Spacing.Bottom = "6mm"
        C1PD.Body.Children.Add(ra1)
        C1PD.Outlines.Add("Test Description", ra1)

        Dim ra2 As New C1.C1Preview.RenderArea
        Dim t2 As C1.C1Preview.RenderText
        v2 = Split(aCalZeilen(9), ";")
        ra2.Style.Font = New Font("Courier New", 10)

        t2 = New C1.C1Preview.RenderText("All heads calibrated to [liter / minute]: " & v2(0))
        ra2.Children.Add(t2)

        t2 = New C1.C1Preview.RenderText("Local elevation                  [meter]: " & v2(2))
        ra2.Children.Add(t2)

        t2 = New C1.C1Preview.RenderText("Temperatur                          [°C]: " & v2(4))
        ra2.Children.Add(t2)

        ra2.Style.BackColor = If(BC, Color.FromArgb(255, 240, 240, 255), System.Drawing.Color.White)
        ra2.Style.Spacing.Bottom = "6mm"
        C1PD.Body.Children.Add(ra2)
        C1PD.Outlines.Add("Terms and Conditions", ra2)

        ' Kalibrierzeilen
        DruckeCalHeads(C1PD, BC, aCalZeilen, 0)                                          ' erste Seite
        DruckeCalHeads(C1PD, BC, aCalZeilen, 6)                                          ' zweite Seite

    End Sub

    ''' <summary>
    ''' Prints a table of eight calibration rows for up to six heads, numbered from Offset + 1. It
    ''' adds nothing to the document when the configured head count does not exceed Offset.
    ''' </summary>
    Sub DruckeCalHeads(C1PD As C1.C1Preview.C1PrintDocument, BC As Boolean, aCalZeilen() As String, Offset As Byte)

        Dim strDruck() As String, strTestSet() As String
        ' Row labels are multiples of SensorFakt from 0 to 5; with SensorFakt 10, for example, the
        ' pressure rows read 0 to 50 kPA.
        Dim strZeile() As String = New String(5) {"0", (1 * SensorFakt).ToString, (2 * SensorFakt).ToString,
            (3 * SensorFakt).ToString, (4 * SensorFakt).ToString, (5 * SensorFakt).ToString}
        Dim iHeadZahl As Byte = oINI.NumberOfHeads
        Dim i As Byte, j As Byte, str1 As String
        ' aX(0) is the label column, aX(1..6) are the head columns, and aX(7) = 180 only ends the
        ' last header underline.
        Dim aX() As Single = New Single(7) {0, 60, 80, 100, 120, 140, 160, 180}
        Dim aZeilennamen() As String = New String(7) {strZeile(0) & " kPA", strZeile(1) & " kPA", strZeile(2) & " kPA", strZeile(3) & " kPA",
                strZeile(4) & " kPA", strZeile(5) & " kPA", "[pulse / Liter]", "Liter sensor on / off [%]"}

        Dim FontC As New Font("Courier New", 10)
        Dim FontBold As New Font("Courier New", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim Fh As Single = CSng(FontC.Height * 0.27)
        Dim Text1 As C1.C1Preview.RenderText
        Dim Line1 As C1.C1Preview.RenderLine

        Dim ra1 As New C1.C1Preview.RenderArea
        Dim lp As New C1.C1Preview.LineDef("0.3mm", Color.Black)

        ' For example, with 4 heads and Offset 6 the second table is skipped entirely. This guard
        ' also keeps iHeadZahl - Offset, a Byte, from going below zero further down.
        If iHeadZahl <= Offset Then Exit Sub

        For j = 0 To 7
            str1 = FixLenR(aZeilennamen(j) & ":", 26)
            Text1 = New C1.C1Preview.RenderText(str1) With {.X = aX(0), .Y = Fh * (2.5 + j)}
            ra1.Children.Add(Text1)
        Next

        For j = 0 To 7

            strTestSet = Split(aCalZeilen(j + 1 + If(j = 6, 1, 0) + If(j = 7, 2, 0)), ";")

            Line1 = New C1.C1Preview.RenderLine(aX(0), Fh * 2.25, aX(1), Fh * 2.25, lp)
            ra1.Children.Add(Line1)

            ' With 8 heads, Offset 0 gives Min(8, 6) = 6 columns and Offset 6 gives Min(2, 6) = 2
            ' columns, for heads 7 and 8.
            For i = 1 To Math.Min(iHeadZahl - Offset, 6)
                str1 = "Head" & FixLenR((i + Offset).ToString("0"), 2)
                Text1 = New C1.C1Preview.RenderText(str1) With {.X = aX(i), .Y = 0}
                ra1.Children.Add(Text1)

                Text1 = New C1.C1Preview.RenderText("[Pnts]") With {.X = aX(i), .Y = Fh}
                ra1.Children.Add(Text1)

                Line1 = New C1.C1Preview.RenderLine(aX(i), Fh * 2.25, aX(i + 1), Fh * 2.25, lp)
                ra1.Children.Add(Line1)

                ' Each file line stores two fields per head: the value at (head - 1) * 2 and a
                ' flag right after it, so head 7 uses fields 12 and 13. Any flag other than a
                ' single space prints the value bold and underlined.
                str1 = FixLenR(strTestSet(((i + Offset) - 1) * 2), 6)
                Text1 = New C1.C1Preview.RenderText(str1) With {.X = aX(i), .Y = Fh * (2.5 + j)}
                If strTestSet(((i + Offset) - 1) * 2 + 1) <> " " Then Text1.Style.Font = FontBold
                ra1.Children.Add(Text1)

            Next
        Next

        ra1.Style.BackColor = If(BC, Color.FromArgb(255, 255, 255, 240), System.Drawing.Color.White)
        ra1.Style.Font = FontC
        ra1.Style.Spacing.Bottom = "6mm"

        C1PD.Body.Children.Add(ra1)
        C1PD.Outlines.Add("Single Results", ra1)

    End Sub

End Module
