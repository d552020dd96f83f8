' Draws the printed reports for test results. Two routines fill a C1PrintDocument with test
' layers. The others draw straight onto a System.Drawing Graphics surface during printing: a
' header, a description, a statistics block, a multi-page result table, a pair of histograms and a
' calibration sheet. Each Graphics routine takes the cursor position x/y ByRef and advances y by
' the height it used, so callers can chain them top to bottom on one page. PrintResults also keeps
' a static record index between calls, and it signals further pages through the
' PrintPageEventArgs.
Imports C1.C1Excel
Imports C1.C1PdfDocument
Imports C1.C1Preview

Imports System.Drawing

''' <summary>
''' Stateless except for the static record counter inside PrintResults; all fonts and pens created
''' here are disposed by the routine that made them.
''' </summary>
Module M_Print_alt


    ''' <summary>
    ''' Builds one page-breaking RenderArea of small monospaced text for checking layout. It holds
    ''' 101 flowing labels, 101 absolutely placed red labels, a blue character ruler at the origin
    ''' and a green marker further right. BC selects a tinted background instead of white.
    ''' </summary>
    Public Sub DruckeTestsSeite(ByVal C1PD As C1PrintDocument, ByVal BC As Boolean)
        Dim Fnt As Font = New Font("Courier New", 5)
        Dim FTB As Font = New Font("Courier New", 5, FontStyle.Bold Or FontStyle.Underline)
        ' Vertical step between the red labels, derived from the font height so the rows stack
        ' without overlapping.
        Dim LY As Single = 0.28574642816964785 * Fnt.Height
        Dim LBr As Single = 1.1007777
        Dim RT As C1.C1Preview.RenderText
        Dim RA As New C1.C1Preview.RenderArea()
        ' These children have no X/Y set, so they flow in normal order; n runs 0 to 100 inclusive,
        ' giving 101 items.
        For n = 0 To 100
            RA.Children.Add(New C1.C1Preview.RenderText("XXX" & n.ToString))
        Next
        For n = 0 To 100
            RT = New C1.C1Preview.RenderText("XX    " & n.ToString)
            RT.X = 0.5
            ' Row n is placed at n * LY, e.g. row 10 sits ten steps below the top of the area.
            RT.Y = n * LY
            RT.Style.TextColor = Color.Red
            RA.Children.Add(RT)
        Next
        ' Ruler text at X=0, Y=0 lets the printed character positions be compared against the
        ' positioned labels.
        RT = New C1.C1Preview.RenderText("X..........123456789012345678901234567890123456789X1234567890123456789012345678901234567890123456789X1234567890123456789012345678901234567890123456789X1234567890")
        RT.X = 0
        RT.Y = 0
        RT.Style.TextColor = Color.Blue
        RA.Children.Add(RT)
        RT = New C1.C1Preview.RenderText("0")
        ' Places the green marker 160 character widths of LBr to the right, on the same baseline
        ' as the ruler.
        RT.X = LBr * 160
        RT.Y = 0

        RT.Style.TextColor = Color.Green
        RA.Children.Add(RT)


        ' The area style applies to every child that sets no font of its own.
        RA.Style.Font = Fnt
        RA.Style.BackColor = If(BC, Color.FromArgb(255, 255, 255, 200), Color.White)
        RA.Style.Spacing.Bottom = "3mm"

        ' BreakEnum.Page starts the area on a new page, so each call adds a separate test page.
        RA.BreakBefore = C1.C1Preview.BreakEnum.Page
        C1PD.Body.Children.Add(RA)
    End Sub

    ''' <summary>
    ''' Adds one page-breaking area of Anz + 1 flowing labels in a larger font. The loop is
    ''' inclusive, so Anz = 3 yields XXX0 through XXX3.
    ''' </summary>
    Public Sub DruckeTestsSR(ByVal C1PD As C1PrintDocument, ByVal BC As Boolean, ByVal Anz As Short)
        ' Druckt \ Schreibt eine Ebene mit verschiedenen Schrift-Verwendungen

        Dim Fnt As Font = New Font("Courier New", 12)
        Dim RA As New C1.C1Preview.RenderArea()
        Dim ML As Integer

        For n = 0 To Anz
            RA.Children.Add(New C1.C1Preview.RenderText("XXX" & n.ToString))
        Next
        RA.Style.Font = Fnt
        RA.Style.BackColor = If(BC, Color.FromArgb(255, 255, 255, 200), Color.White)
        RA.Style.Spacing.Bottom = "3mm"

        RA.BreakBefore = C1.C1Preview.BreakEnum.Page
        C1PD.Body.Children.Add(RA)

    End Sub

    ''' <summary>
    ''' Prints the letterhead: one bold title line, then three address lines in a smaller font. It
    ''' leaves y just below the last line.
    ''' </summary>
    Public Sub PrintHead(ByRef g As System.Drawing.Graphics, _
                         ByRef x As Single, _
                         ByRef y As Single, _
                         ByRef sf As System.Drawing.StringFormat)

        Dim Fnt As Font = New Font("Arial", 22, FontStyle.Bold)
        ' Measuring "X" gives the line height for this font; each font change needs a new
        ' measurement.
        Dim DY As Single = g.MeasureString("X", Fnt).Height  ' Line increment
        g.DrawString("Sample Latex Works Ltd.", Fnt, Brushes.Black, x, y, sf)

        y += DY

        ' The bold font is released before the variable is reused for the smaller font.
        Fnt.Dispose()
        Fnt = New Font("Arial", 16)
        DY = g.MeasureString("X", Fnt).Height  ' Line increment
        g.DrawString("Factory: Lot 1, Example Industrial Park", Fnt, Brushes.Black, x, y, sf)
        y += DY
        g.DrawString("00000 Example District, Example Country", Fnt, Brushes.Black, x, y, sf)
        y += DY
        g.DrawString("Phone +00-0-0000000 / 1", Fnt, Brushes.Black, x, y, sf)
        y += DY

        Fnt.Dispose()
    End Sub


    ''' <summary>
    ''' Prints the test description text one line per CRLF-separated segment, advancing y by one
    ''' monospaced line height each.
    ''' </summary>
    Public Sub PrintTestDesc(ByRef g As System.Drawing.Graphics, _
                             ByRef x As Single, _
                             ByRef y As Single, _
                             ByRef sf As System.Drawing.StringFormat)
        Dim TD() As String = Split(F_TE.cDES, vbCrLf)
        Dim Fnt As Font = New Font("Courier New", 10)
        Dim DY As Single = g.MeasureString("X", Fnt).Height  ' Line increment
        ' Index runs 1..Length and reads n - 1, so every segment, including a trailing empty one,
        ' costs a line.
        For n = 1 To TD.Length
            g.DrawString(TD(n - 1), Fnt, Brushes.Black, x, y, sf)
            y += DY
        Next
        Fnt.Dispose()
    End Sub


    ''' <summary>
    ''' Prints the statistics block in three columns, each starting at a third of PrintWidth. The
    ''' left column holds pressure and volume statistics, the middle column counts and the right
    ''' column limits. It finishes with a large bold result text and leaves one blank line after the
    ''' block.
    ''' </summary>
    Public Sub PrintTestStat(ByRef g As System.Drawing.Graphics, _
                             ByRef x As Single, _
                             ByRef y As Single, _
                             ByRef sf As System.Drawing.StringFormat, _
                             ByRef PrintWidth As Single)
        Dim Fnt As Font = New Font("Courier New", 8)
        Dim FB As Font = New Font("Courier New Bold", 19)
        Dim DY As Single = g.MeasureString("X", Fnt).Height  ' Line increment
        ' The header shows the text currently selected in F_FD.CB_SM.
        Dim sH As String = "Statistic: " & F_FD.CB_SM.Text
        Dim sS As String = StrDup(93, "-")
        g.DrawString(sH, Fnt, Brushes.Black, x, y, sf)
        y += DY
        g.DrawString(sS, Fnt, Brushes.Black, x, y, sf)
        y += DY
        ' Both calls on this row use the same y, so they sit side by side; y only moves after the
        ' whole row.
        g.DrawString("            Pressure | Volume", Fnt, Brushes.Black, x + 0 * PrintWidth / 3, y, sf)
        ' Required test count is shown as SM_gsq() plus nRed.
        g.DrawString("Probe needed Tests   :" & rb(6, F_SM.SM_gsq() + F_SM.nRed), Fnt, Brushes.Black, x + 1 * PrintWidth / 3, y, sf)
        y += DY
        ' With nAM = 0 there are no values to summarise, so dashes replace the average; the second
        ' argument of SM_p_stat/SM_v_stat differs for each statistic row.
        g.DrawString("Average      :" & rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_p_stat(6, 1))) & _
                     " | " & rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_v_stat(6, 1))) _
                     , Fnt, Brushes.Black, x + 0 * PrintWidth / 3, y, sf)
        g.DrawString("Valid Tests done     :" & rb(6, F_SM.nPASS + F_SM.nFAIL), Fnt, Brushes.Black, x + 1 * PrintWidth / 3, y, sf)
        g.DrawString("Valid Tests needed   :" & rb(6, F_SM.SM_gsq()), Fnt, Brushes.Black, x + 2 * PrintWidth / 3, y, sf)
        y += DY
        ' Standard deviation needs at least two values, hence the stricter nAM < 2 guard.
        g.DrawString("St. Deviation:" & rb(6, IIf(F_SM.nAM < 2, "------", F_SM.SM_p_stat(6, 3))) _
                     & " | " & rb(6, IIf(F_SM.nAM < 2, "------", F_SM.SM_v_stat(6, 3))) _
                     , Fnt, Brushes.Black, x + 0 * PrintWidth / 3, y, sf)
        g.DrawString("Condoms fail Pressure:" & rb(6, F_SM.nPFail), Fnt, Brushes.Black, x + 1 * PrintWidth / 3, y, sf)
        g.DrawString("Min. for Pressure    :" & rb(6, F_SM.TB_MinP.Text), Fnt, Brushes.Black, x + 2 * PrintWidth / 3, y, sf)
        y += DY
        g.DrawString("Minimum      :" & rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_p_stat(6, 5))) _
                      & " | " & rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_v_stat(6, 5))) _
                 , Fnt, Brushes.Black, x + 0 * PrintWidth / 3, y, sf)
        g.DrawString("Condoms fail Volume  :" & rb(6, F_SM.nVFail), Fnt, Brushes.Black, x + 1 * PrintWidth / 3, y, sf)
        g.DrawString("Min. for Volume      :" & rb(6, F_SM.TB_MinV.Text), Fnt, Brushes.Black, x + 2 * PrintWidth / 3, y, sf)
        y += DY
        g.DrawString("Median       :" & rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_p_stat(6, 12))) _
                      & " | " & rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_v_stat(6, 12))) _
                 , Fnt, Brushes.Black, x + 0 * PrintWidth / 3, y, sf)
        g.DrawString("Condoms fail Pin-Hole:" & rb(6, F_SM.nRed), Fnt, Brushes.Black, x + 1 * PrintWidth / 3, y, sf)
        ' Drawn in the 19-point bold font, one unit left of the third column, on the same row as
        ' the pin-hole count.
        g.DrawString(F_SM.SM_gre(), FB, Brushes.Black, x + 2 * PrintWidth / 3 - 1, y, sf)

        y += DY
        g.DrawString("Maximum      :" & rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_p_stat(6, 6))) _
                      & " | " & rb(6, IIf(F_SM.nAM = 0, "------", F_SM.SM_v_stat(6, 6))) _
                 , Fnt, Brushes.Black, x + 0 * PrintWidth / 3, y, sf)
        g.DrawString("Condoms fail Total   :" & rb(6, F_SM.nFAIL), Fnt, Brushes.Black, x + 1 * PrintWidth / 3, y, sf)
        ' Double step leaves an empty line below the block.
        y += 2 * DY
        Fnt.Dispose()
        FB.Dispose()

    End Sub

    ''' <summary>
    ''' Prints the result table in three side-by-side columns, listing only records whose Status is
    ''' "-". Rows fill left to right, then y moves down one line. When the next line would pass
    ''' PrintHeight - DY, it sets HasMorePages, increments Page and returns. The next PrintPage call
    ''' resumes from the saved index.
    ''' </summary>
    Public Sub PrintResults(ByRef g As System.Drawing.Graphics, _
                            ByRef x As Single, _
                            ByRef y As Single, _
                            ByRef sf As System.Drawing.StringFormat, _
                            ByRef Page As Integer, _
                            ByRef PrintWidth As Single, _
                            ByRef PrintHeight As Single, _
                            ByRef e As System.Drawing.Printing.PrintPageEventArgs)

        Dim Fnt As Font = New Font("Courier New", 5)
        Dim FB As Font = New Font("Courier New", 5, FontStyle.Bold Or FontStyle.Underline)
        Dim DY As Single = g.MeasureString("X", Fnt).Height ' Line increment
        ' For a fixed-pitch font the width difference between "123" and "12" is one character,
        ' used to place fields by character column.
        Dim PitchB As Single = g.MeasureString("123", FB).Width - g.MeasureString("12", FB).Width ' For fixed pitch fonts
        ' Column starts in characters: "No|" ends at 4, Date at 15, Time at 24, Pressure at 33,
        ' Volume at 41, which matches the 24/33/41 offsets below.
        Dim sHead As String = " No|      Date|    Time|Pressure|  Volume|S| K"
        Dim sSepa As String = "----------------------------------------------"
        Dim sLine As String
        Dim Col As Short
        ' Static keeps the record index across PrintPage events; it is reset only when page 1 is
        ' printed.
        Static nn As Short

        ' Print Header
        g.DrawString(sHead, Fnt, Brushes.Black, x + 0 * PrintWidth / 3, y, sf)
        g.DrawString(sHead, Fnt, Brushes.Black, x + 1 * PrintWidth / 3, y, sf)
        g.DrawString(sHead, Fnt, Brushes.Black, x + 2 * PrintWidth / 3, y, sf)
        y += DY
        g.DrawString(sSepa, Fnt, Brushes.Black, x + 0 * PrintWidth / 3, y, sf)
        g.DrawString(sSepa, Fnt, Brushes.Black, x + 1 * PrintWidth / 3, y, sf)
        g.DrawString(sSepa, Fnt, Brushes.Black, x + 2 * PrintWidth / 3, y, sf)
        y += DY

        ' Records are read from index 1 up to iResAnz inclusive.
        If Page = 1 Then nn = 1
        Col = 0
        Do While nn <= F_TE.iResAnz
            If F_TE.aRes(nn).Status = "-" Then

                'No|      Date|    Time|Pressure|  Volume|S| K
                sLine = String.Format("{0:000}|{1,10}|{2,8:hh:mm:ss}|        |", _
                            nn, _
                            F_TE.aRes(nn).Datum, _
                            ForTime(F_TE.aRes(nn).Zeit))
                g.DrawString(sLine, Fnt, Brushes.Black, x + Col * PrintWidth / 3, y, sf)
                sLine = String.Format("{0,8}", F_SM.ForPr(F_TE.aRes(nn).Pressure))
                ' When PassPre is set, the pressure is drawn bold, underlined and red at character
                ' 24; otherwise it is plain black.
                If F_TE.aRes(nn).PassPre Then
                    g.DrawString(sLine, FB, Brushes.Red, x + Col * PrintWidth / 3 + 24 * PitchB, y, sf)
                Else
                    g.DrawString(sLine, Fnt, Brushes.Black, x + Col * PrintWidth / 3 + 24 * PitchB, y, sf)
                End If
                ' Volume uses the same scheme at character 33, driven by PassVol.
                sLine = String.Format("{0,8}", F_SM.ForVo(F_TE.aRes(nn).Volume))
                If F_TE.aRes(nn).PassVol Then
                    g.DrawString(sLine, FB, Brushes.Red, x + Col * PrintWidth / 3 + 33 * PitchB, y, sf)
                Else
                    g.DrawString(sLine, Fnt, Brushes.Black, x + Col * PrintWidth / 3 + 33 * PitchB, y, sf)
                End If
                ' Status and two-digit head number close the row at character 41.
                sLine = String.Format("|{0,1}|{1:00}", F_TE.aRes(nn).Status, F_TE.aRes(nn).Head)

                g.DrawString(sLine, Fnt, Brushes.Black, x + Col * PrintWidth / 3 + 41 * PitchB, y, sf)

                ' Col only advances for printed records, so skipped records leave no gaps in the
                ' grid.
                Col += 1
            End If
            ' The index moves on before the page-break check, so a new page starts at the next
            ' unprinted record.
            nn += 1
            ' After the third column the row is complete; e.g. with PrintWidth 300 the columns
            ' start at x, x+100 and x+200.
            If Col > 2 Then
                Col = 0
                y += DY

                If y > PrintHeight - DY Then
                    e.HasMorePages = True
                    Page += 1
                    Exit Do
                End If

            End If

        Loop

        Fnt.Dispose()
        FB.Dispose()
    End Sub

    ''' <summary>
    ''' Splits the rectangle at its horizontal midpoint into a pressure histogram on the left and a
    ''' volume histogram on the right. Each panel gets an inner plot box, stacked class bars, axis
    ''' ticks, a red limit line and labels.
    ''' </summary>
    Public Sub DrawHistogram(ByRef g As System.Drawing.Graphics, _
                             ByRef xLinks As Single, _
                             ByRef yOben As Single, _
                             ByRef xRechts As Single, _
                             ByRef yUnten As Single)

        Dim xHalfL As Single
        Dim xHeight As Single
        Dim xWidth As Single
        Dim FontData As Font
        Dim FontText As Font
        Dim SolidB As Brush
        Dim sf As StringFormat
        Dim sLabelX As String
        Dim sLabelP As String
        Dim sLabelV As String

        xHalfL = (xLinks + xRechts) / 2

        xHeight = yUnten - yOben
        xWidth = xHalfL - xLinks

        ' The inner box spans 7% to 97% of each panel's width, and its top is 3% below the outer
        ' top.
        Dim xLi = CSng(xLinks + xWidth * 0.07)
        Dim xLa = CSng(xLinks + xWidth * 0.97)
        Dim xRi = CSng(xHalfL + xWidth * 0.07)
        Dim xRa = CSng(xHalfL + xWidth * 0.97)
        ' The baseline is placed 6% of the panel width above the bottom edge, leaving room for the
        ' tick labels.
        Dim yDa = CSng(yUnten - xWidth * 0.06)
        Dim yLe = CSng(yUnten - xHeight * 0.97)

        Dim V As Single
        Dim vWidth As Single
        FontData = New Font("Courier New", 10)
        FontText = New Font("Courier New", 7)
        SolidB = Brushes.Black
        sf = New StringFormat

        sLabelX = "Pieces"
        sLabelP = "Pressure [kPa]"
        sLabelV = "Volume [l]"
        Dim P As Pen = New Pen(Color.Black, 0.2)
        P.Width = 0.2
        g.DrawLine(P, xLinks, yOben, xRechts, yOben)
        g.DrawLine(P, xLinks, yUnten, xRechts, yUnten)
        g.DrawLine(P, xLinks, yOben, xLinks, yUnten)
        g.DrawLine(P, xHalfL, yOben, xHalfL, yUnten)
        g.DrawLine(P, xRechts, yOben, xRechts, yUnten)
        g.DrawLine(P, xLi, yLe, xLa, yLe)   ' Links
        g.DrawLine(P, xLi, yDa, xLa, yDa)   ' Links
        g.DrawLine(P, xLi, yLe, xLi, yDa)   ' Links
        g.DrawLine(P, xLa, yLe, xLa, yDa)   ' Links
        g.DrawLine(P, xRi, yLe, xRa, yLe)   ' Rechts
        g.DrawLine(P, xRi, yDa, xRa, yDa)   ' Rechts
        g.DrawLine(P, xRi, yLe, xRi, yDa)   ' Rechts
        g.DrawLine(P, xRa, yLe, xRa, yDa)   ' Rechts
        Dim ClassWidthP As Single
        Dim ClassWidthV As Single
        Dim ScaleP As Single
        Dim ScaleV As Single
        Dim Pen1 As Pen = New Pen(Brushes.Green)
        Dim Pen2 As Pen = New Pen(Brushes.Red)
        Dim Pen3 As Pen = New Pen(Brushes.Black)
        Pen1.Width = 0.1
        Pen2.Width = 0.1
        Pen3.Width = 0.1
        Dim xLinkP As Single
        Dim xRechP As Single
        Dim xOP As Single
        Dim xUP As Single
        Dim yV As Single
        Dim PenH As Pen
        ' Maxima start at 1, so the height factors below never divide by zero even when every
        ' class is empty.
        Dim nP = 1
        Dim yVP = 1
        Dim faktorP As Single
        Dim faktorV As Single
        Dim n As Integer
        Dim y As Integer
        ' Finds the tallest class in each histogram; classes run 0..nKlassenAnzahl inclusive.
        For n = 0 To F_SM.nKlassenAnzahl
            If F_SM.aKP(n).Done > nP Then nP = F_SM.aKP(n).Done
            If F_SM.aKV(n).Done > yVP Then yVP = F_SM.aKV(n).Done
        Next
        ' One bar per class fills the inner width; e.g. a width of 82 with nKlassenAnzahl 40 gives
        ' 41 bars of 2 each.
        ClassWidthP = (xLa - xLi) / (F_SM.nKlassenAnzahl + 1)
        ClassWidthV = (xRa - xRi) / (F_SM.nKlassenAnzahl + 1)
        ' Units per pressure value: the inner width is divided by 4.1, and the same scale
        ' positions the limit line.
        ScaleP = (xLa - xLi) / 4.1
        ScaleV = (xRa - xRi) / (82)
        ' Height of one piece; the tallest class exactly reaches the top of the inner box.
        faktorP = (yDa - yLe) / nP
        faktorV = (yDa - yLe) / yVP
        For n = 0 To F_SM.nKlassenAnzahl
            xLinkP = xLi + ClassWidthP * n
            xRechP = xLinkP + ClassWidthP
            xOP = yDa
            xUP = yDa - faktorP * F_SM.aKP(n).Done
            ' Only non-empty classes are drawn: green if the class has no fails, red otherwise.
            If F_SM.aKP(n).Done > 0 Then
                If F_SM.aKP(n).Fails = 0 Then
                    PenH = Pen1
                Else
                    PenH = Pen2
                End If
                g.DrawLine(PenH, xLinkP, xOP, xLinkP, xUP)
                g.DrawLine(PenH, xRechP, xOP, xRechP, xUP)
                ' Each piece becomes one cell, with a horizontal line at its top and a diagonal
                ' from the cell's lower left to its upper right, giving a hatched stack.
                For y = 1 To F_SM.aKP(n).Done
                    yV = yDa - faktorP * y
                    g.DrawLine(PenH, xLinkP, yV + faktorP, xRechP, yV)
                    g.DrawLine(PenH, xLinkP, yV, xRechP, yV)
                Next
            End If

            ' Tick under every 10th class boundary (n = 0, 10, 20, ...).
            If n / 10 = Int(n / 10) Then
                g.DrawLine(Pen3, xLinkP, xOP, xLinkP, xOP + 1)
            End If

            ' Only the last class gets a numeric label, "4", centred on its left edge.
            If n = F_SM.nKlassenAnzahl Then
                g.DrawString(4, FontText, SolidB, CSng(xLinkP - g.MeasureString("4", FontText).Width / 2), xOP + 1)
            End If
        Next
        xLinkP = xLi
        ' The y-axis gets a tick and a label at the maximum count, right-aligned 0.4 units left of
        ' the axis and vertically centred on the tick.
        yV = yDa - faktorP * nP
        g.DrawLine(Pen3, xLinkP, yV, xLinkP - 1, yV)
        g.DrawString(nP.ToString, FontText, SolidB, CSng(xLinkP - 0.4 - g.MeasureString(nP, FontText).Width), CSng(yV - g.MeasureString(nP, FontText).Height / 2))
        ' Further ticks every 10 pieces from the baseline up to nP.
        For n = 0 To nP Step 10
            yV = yDa - faktorP * n
            g.DrawLine(Pen3, xLinkP, yV, xLinkP - 1, yV)
        Next

        ' The pressure limit is drawn as a full-height red line at LimitPress scaled like the
        ' bars.
        xLinkP = xLi + ScaleP * F_SM.LimitPress
        xOP = yDa
        g.DrawLine(Pen2, xLinkP, xOP, xLinkP, yLe)

        '-----------------------------------------------------
        '
        '   Now the Volume Chart
        '-----------------------------------------------------
        For n = 0 To F_SM.nKlassenAnzahl
            ' Volume histogram repeats the pressure logic in the right panel, with its own height
            ' factor.
            xLinkP = xRi + ClassWidthV * n
            xRechP = xLinkP + ClassWidthV
            xOP = yDa
            xUP = yDa - faktorV * F_SM.aKV(n).Done
            If F_SM.aKV(n).Done > 0 Then
                If F_SM.aKV(n).Fails = 0 Then
                    PenH = Pen1
                Else
                    PenH = Pen2
                End If
                g.DrawLine(PenH, xLinkP, xOP, xLinkP, xUP)
                g.DrawLine(PenH, xRechP, xOP, xRechP, xUP)
                For y = 1 To F_SM.aKV(n).Done
                    yV = yDa - faktorV * y

                    g.DrawLine(PenH, xLinkP, yV + faktorV, xRechP, yV)
                    g.DrawLine(PenH, xLinkP, yV, xRechP, yV)
                Next
            End If

            ' Volume ticks fall on every 5th class; the end label is "80".
            If n / 5 = Int(n / 5) Then
                g.DrawLine(Pen3, xLinkP, xOP, xLinkP, xOP + 1)
            End If

            If n = F_SM.nKlassenAnzahl Then
                g.DrawString(80, FontText, SolidB, CSng(xLinkP - g.MeasureString("80", FontText).Width / 2), CSng(xOP + 1))
            End If
        Next

        xLinkP = xRi
        yV = yDa - faktorV * yVP
        g.DrawLine(Pen3, xLinkP, yV, xLinkP - 1, yV)
        g.DrawString(yVP.ToString, FontText, SolidB, CSng(xLinkP - 0.4 - g.MeasureString(yVP, FontText).Width), CSng(yV - g.MeasureString(yVP, FontText).Height / 2))
        For n = 0 To yVP Step 10
            yV = yDa - faktorV * n
            g.DrawLine(Pen3, xLinkP, yV, xLinkP - 1, yV)
        Next

        ' The volume limit line uses ScaleV, the inner width divided by 82.
        xLinkP = xRi + ScaleV * F_SM.LimitVolum
        xOP = yDa
        g.DrawLine(Pen2, xLinkP, xOP, xLinkP, yLe)

        '-----------------------------------------------------
        '
        '   Now the Write the Axis Labels
        '
        '-----------------------------------------------------

        Dim TextSize As Single
        Dim TextHalfWidth As Single
        ' Axis titles sit on the bottom edge, each centred under its panel using half its measured
        ' width.
        TextSize = g.MeasureString("X", FontData).Height
        TextHalfWidth = (g.MeasureString(sLabelP, FontData).Width) / 2
        g.DrawString(sLabelP, FontData, SolidB, CSng((xLinks + xHalfL) / 2 - TextHalfWidth), CSng(yUnten - TextSize))
        TextHalfWidth = (g.MeasureString(sLabelV, FontData).Width) / 2
        g.DrawString(sLabelV, FontData, SolidB, CSng((xHalfL + xRechts) / 2 - TextHalfWidth), CSng(yUnten - TextSize))
        TextHalfWidth = g.MeasureString(sLabelX, FontData).Width / 2

        ' Rotated 270 degrees, the text runs upward; adding half its width to the box centre
        ' centres it vertically along each panel's left edge.
        DrawRotatedText(g, xLinks, (yDa + yLe) / 2 + TextHalfWidth, 270, sLabelX, FontData, Brushes.Black)
        DrawRotatedText(g, xHalfL, (yDa + yLe) / 2 + TextHalfWidth, 270, sLabelX, FontData, Brushes.Black)
        FontData.Dispose()
        FontText.Dispose()
        P.Dispose()
        Pen1.Dispose()
        Pen2.Dispose()
        Pen3.Dispose()


    End Sub

    ''' <summary>
    ''' Draws text rotated by Angle degrees about the point (x, y). It moves the origin there,
    ''' rotates, draws at the new origin, then undoes both steps in reverse order so later drawing
    ''' is unaffected.
    ''' </summary>
    Public Sub DrawRotatedText(g As Graphics, _
                               x As Single, y As Single, Angle As Integer, _
                               Text As String, Ft As Font, Brsh As Brush)

        g.TranslateTransform(x, y)
        g.RotateTransform(Angle)
        g.DrawString(Text, Ft, Brsh, 0, 0)
        g.RotateTransform(-Angle)
        g.TranslateTransform(-x, -y)

    End Sub



    Public Sub PrintCalib(ByRef g As System.Drawing.Graphics, _
                          ByRef x As Single, _
                          ByRef y As Single, _
                          ByRef sf As System.Drawing.StringFormat, _
                          ByRef PrintWidth As Single)
        Dim CalibLines() As String = Split(IO.File.ReadAllText(CalibPath & CalFileName), vbCrLf)
        Dim LineData() As String
        Dim FontH As Font = New Font("Arial", 16, FontStyle.Bold)
        Dim FontText As Font = New Font("Courier New", 10)
        Dim DYH As Single = g.MeasureString("X", FontH).Height  ' Line Header increment
        Dim DYT As Single = g.MeasureString("X", FontText).Height  ' Line Text increment

        ' Two header-line heights after the title leave a blank gap before the listing.
        g.DrawString("Report-Calibration-Burst: " & CalibLines(12), FontH, Brushes.Black, x, y, sf)
        y += 2 * DYH

        For n As Byte = 14 To CalibLines.Length - 1
            g.DrawString(CalibLines(n), FontText, Brushes.Black, x, y, sf)
            y += DYT

        Next
        y += DYT
        LineData = Split(CalibLines(9), ";")
        ' These three lines are drawn at y, y+DYT and y+2DYT without moving y; PrintCalibHeads
        ' first adds 4*DYT, so its table starts below them.
        g.DrawString("All heads calibrated to [liter / minute]: " & LineData(0), FontText, Brushes.Black, x, y, sf)
        g.DrawString("Local elevation                  [meter]: " & LineData(2), FontText, Brushes.Black, x, y + DYT, sf)
        g.DrawString("Temperatur                          [°C]: " & LineData(4), FontText, Brushes.Black, x, y + 2 * DYT, sf)
        ' y is passed ByRef, so the second call continues wherever the first one ended.
        PrintCalibHeads(g, x, y, sf, PrintWidth, CalibLines, 0)
        PrintCalibHeads(g, x, y, sf, PrintWidth, CalibLines, 6)
        FontH.Dispose()
        FontText.Dispose()

    End Sub

    Public Sub PrintCalibHeads(ByRef g As System.Drawing.Graphics, _
                               ByRef x As Single, _
                               ByRef y As Single, _
                               ByRef sf As System.Drawing.StringFormat, _
                               ByRef PrintWidth As Single, _
                               ByRef aCalLines() As String, _
                               ByVal Offset As Byte)

        Dim LineData() As String
        Dim FontText As Font = New Font("Courier New", 10)
        Dim FontNumb As Font = New Font("Courier New", 10, FontStyle.Bold)
        Dim FontFunc As Font = New Font("Courier New", 10, FontStyle.Bold Or FontStyle.Underline)
        Dim DYT As Single = g.MeasureString("X", FontText).Height  ' Line Text increment
        Dim PenR As Pen = New Pen(Color.Black, 0.5)
        Dim Heads As Byte
        Dim n As Byte
        Dim m As Byte
        Dim Count As Byte

        ' With Offset 0 the block prints heads 1 to 5; with Offset 6 the condition is false and
        ' nothing is drawn.
        If 5 > Offset Then
            y += 4 * DYT
            Heads = CByte(Math.Min(5 - Offset, 6))
            For n = 1 To Heads
                ' Head columns start at x+41 and are 18 units apart, so head 1 is at x+59.
                g.DrawString("Head " & (n + Offset).ToString("0"), FontText, Brushes.Black, x + 41 + 18 * n, y, sf)
                g.DrawString("[Volt]", FontText, Brushes.Black, x + 41 + 18 * n, y + DYT, sf)
            Next
            y += 2.2 * DYT
            ' After the For loop n is one past Heads, so the rule ends one column beyond the last
            ' head; with 5 heads it ends at x+149.
            g.DrawLine(PenR, x + 38, y, x + 41 + 18 * n, y)

            y += 0.3 * DYT
            m = 0
            Do
                ' Row m (0..5) reads line m+1 and is labelled m kPa.
                LineData = Split(aCalLines(m + 1), ";")
                g.DrawString("                  " & (m).ToString("0") & " [kPa]:", FontText, Brushes.Black, x, y + m * DYT, sf)
                Count = CByte(Math.Min(5 - Offset, 6))
                For n = 1 To Count
                    ' Each head owns a field pair, value at (n+Offset-1)*2 and flag at the next
                    ' index; e.g. head 3 uses fields 4 and 5. Any flag other than a single space
                    ' prints the value bold and underlined.
                    If LineData((n + Offset - 1) * 2 + 1) <> " " Then
                        g.DrawString(FixLenR(LineData((n + Offset - 1) * 2), 6), FontFunc, Brushes.Black, x + 41 + 18 * n, y + m * DYT, sf)
                    Else
                        g.DrawString(FixLenR(LineData((n + Offset - 1) * 2), 6), FontText, Brushes.Black, x + 41 + 18 * n, y + m * DYT, sf)
                    End If

                Next
                m += 1
            Loop While m <= 5
            ' After the loop m is 6, so y moves past all six voltage rows.
            y += m * DYT

            LineData = Split(aCalLines(8), ";")
            g.DrawString("          [pulse / Liter]:", FontText, Brushes.Black, x, y, sf)
            Count = CByte(Math.Min(5 - Offset, 6))
            For n = 1 To Count
                ' The pulse-per-liter row uses the same flag rule but pads with FixLenL and "0"
                ' instead of FixLenR.
                If LineData((n + Offset - 1) * 2 + 1) <> " " Then
                    g.DrawString(FixLenL(LineData((n + Offset - 1) * 2), 6, "0"), FontFunc, Brushes.Black, x + 41 + 18 * n, y, sf)
                Else
                    g.DrawString(FixLenL(LineData((n + Offset - 1) * 2), 6, "0"), FontText, Brushes.Black, x + 41 + 18 * n, y, sf)
                End If

            Next

            y += DYT

            LineData = Split(aCalLines(10), ";")
            g.DrawString("Liter sensor on / off [%]:", FontText, Brushes.Black, x, y, sf)
            Count = CByte(Math.Min(5 - Offset, 6))
            For n = 1 To Count
                ' The on/off percentages are always plain, with no flag check.
                g.DrawString(FixLenR(LineData((n + Offset - 1) * 2), 6), FontText, Brushes.Black, x + 41 + 18 * n, y, sf)
            Next


        End If

        FontText.Dispose()
        FontNumb.Dispose()
        FontFunc.Dispose()
        PenR.Dispose()
    End Sub

End Module
