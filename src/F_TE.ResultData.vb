' Converts and stores measurement results for the test form and drives its result-related display.
' SektData2Result parses semicolon-separated result lines into aRes, feeding each row to F_SM so
' its pass flags can be read back right after. U2P maps a sensor reading to a pressure through
' per-head calibration points in CalPr. Event handlers show volume-histogram tooltips, reapply
' result-table colours after a standard change, and toggle a pulse-calibration validation listing
' in TB.
Imports C1.Win.C1Report
Imports C1.Win.C1FlexGrid
Imports System.IO.Ports
Partial Public Class F_TE
    Inherits System.Windows.Forms.Form

#Region "Public deklarations"

#Region "Constant values for color in IF histogram"
#End Region

#Region "Minor help function"
    ''' <summary>
    ''' Piecewise-linear interpolation over the six points CalPr(HeadNr, 0..5), which must ascend:
    ''' the segment index plus the fraction within it, times SensorFakt. With points 1.0 and 2.0 at
    ''' indices 1 and 2, u = 1.5 gives (1 + 0.5) * SensorFakt. Readings below point 1 extrapolate
    ''' from the first segment, and readings from point 4 upward use the last.
    ''' </summary>
    Public Function U2P(ByRef u As Single, ByRef HeadNr As Byte) As Single
        If u < CalPr(HeadNr, 1) Then
            Return ((u - CalPr(HeadNr, 0)) / (CalPr(HeadNr, 1) - CalPr(HeadNr, 0))) * SensorFakt
        ElseIf u < CalPr(HeadNr, 2) Then
            Return (1 + (u - CalPr(HeadNr, 1)) / (CalPr(HeadNr, 2) - CalPr(HeadNr, 1))) * SensorFakt
        ElseIf u < CalPr(HeadNr, 3) Then
            Return (2 + (u - CalPr(HeadNr, 2)) / (CalPr(HeadNr, 3) - CalPr(HeadNr, 2))) * SensorFakt
        ElseIf u < CalPr(HeadNr, 4) Then
            Return (3 + (u - CalPr(HeadNr, 3)) / (CalPr(HeadNr, 4) - CalPr(HeadNr, 3))) * SensorFakt
        Else
            Return (4 + (u - CalPr(HeadNr, 4)) / (CalPr(HeadNr, 5) - CalPr(HeadNr, 4))) * SensorFakt
        End If
    End Function
#End Region

#End Region

#Region "Tooltip of volume histogram"
    Private Sub L_HistVolum_MouseMove(sender As Object, e As MouseEventArgs) Handles L_HistVolum.MouseMove
        Dim xPos As Integer = e.X
        Dim classWidth As Single = CSng(F_SM.nScalaV / F_SM.nKlassenAnzahl)
        ' Class index is the pixel position divided by the class width in pixels, truncated.
        ' Positions from 80 on are labelled as an open-ended "> lower bound" class.
        Dim classNr As Byte = CByte(Int(xPos / nKSW))
        Dim classText As String = If(xPos < 80, (classWidth * classNr).ToString & " -< " & (classWidth * (classNr + 1)).ToString, "> " & (classWidth * classNr).ToString)

        ' The tooltip is set only once F_SM reports the histogram as valid.
        If 0 <= classNr And classNr <= F_SM.nKlassenAnzahl And F_SM.lHistOK Then
            C1SuperTooltip1.SetToolTip(L_HistVolum, "Volume Histogram. Class: " & classText & " liter - " & F_SM.aKV(classNr).Done.ToString & " pieces")
        End If
    End Sub
#End Region

#Region "Select standard cylinder"
    Private Sub CB_SM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_SM.SelectedIndexChanged
        X_M_Logging.LAdd("<TE><CB_SM_SelectedIndexChanged")

        F_SM.CBBT_NewStadard()

        ' Colours are recalculated only while the form is shown.
        If Me.Visible Then
            RenewResTableColor()
        End If

    End Sub
#End Region

#Region "Write received data to data columns of result"
    Public Function SektData2Result(ByRef SektData() As String)
        Dim strar() As String
        If SektData.Length > 0 Then
            iResAnz = SektData.Length - 1
            ReDim aRes(iResAnz)

            ' Statistics are reset before the loop so that SM_set accumulates only this batch.
            F_SM.SM_reset(F_SM.nScalaP, F_SM.nScalaV)

            For i As Int16 = 1 To iResAnz

                strar = Split(SektData(i), ";")
                If strar.Length >= 6 Then

                    aRes(i).Datum = strar(0)
                    aRes(i).Zeit = strar(1)
                    aRes(i).Pressure = strar(2)
                    aRes(i).Volume = strar(3)
                    aRes(i).Status = strar(4)
                    aRes(i).Head = strar(5)
                    ' SM_set must run after the row's fields are filled, because its fail flags
                    ' are copied into PassPre/PassVol straight after.
                    F_SM.SM_set(i)
                    aRes(i).PassPre = F_SM.PressLastFail
                    aRes(i).PassVol = F_SM.VolumLastFail

                Else
                    If MsgBox("Wrong Data Line Format!!! Line:" & i & "/ColumnCount:" & strar.Length, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
                        Return True
                    End If
                End If

            Next
        End If
        Return False
    End Function
#End Region

#Region "Prepares pulse calibration validation screen data and display"

    Private Sub L_Sp1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles L_Sp1.DoubleClick, L_Sp2.DoubleClick, L_Sp3.DoubleClick, L_Sp4.DoubleClick, L_Sp5.DoubleClick, L_Sp6.DoubleClick, L_Sp7.DoubleClick, L_Sp8.DoubleClick, L_Sp9.DoubleClick, L_Sp10.DoubleClick, L_Sp11.DoubleClick, L_Sp12.DoubleClick
        Dim strok() As String
        ' Removing LF before splitting on CR turns both CRLF and CR line endings into single
        ' lines. Empty lines are skipped below.
        strok = Split(cDES.Replace(vbLf, ""), vbCr)

        ' A double-click toggles the view. If it is open, it clears chart series M(16) and text
        ' area 5 and resets ShowTakt.
        If TB.Visible Then
            M(16).X.Clear()
            M(16).Y.Clear()
            TB.Clear(5)
            TB.Hide()
            ShowTakt = 0
        Else
            ' Characters from position 5 of the label name are the head number: "L_Sp12" gives 12.
            ShowTakt = Val(Mid(sender.name, 5))

            ' Show TB form
            TB.TraceShow(520, CInt(My.Computer.Screen.WorkingArea.Height) - 28, 4, -1)

            ' Write header of validation form
            TB.SetText(5, "Validation of Liter-Pulse-Sensor calculation from head no.: " & Mid(sender.name, 5))
            TB.CZS(5, "Validation of Liter-Pulse-Sensor calculation from head no.: " & Mid(sender.name, 5) & vbCrLf, 0, False)

            ' Write pulse calibration result data
            TB.CZS(5, ValidationLine() & vbCrLf, 0, False)
            For Each si As String In strok
                If si <> "" Then
                    TB.CZ(5, si & vbCrLf, 0, False)
                End If
            Next
            TB.CZ(5, ValidationLine() & vbCrLf, 0, False)
            TB.CZ(5, CalVo(CInt(Mid(sender.name, 5)), 1) & " Pulse/Liter Calibrated" & vbCrLf, 0, False)
            TB.CZ(5, "Column 1-2 | No | Literpuls at Second =" & vbCrLf, 0, False)
            TB.CZ(5, "Column 3-6 | Minute * Liter/Minute * Correction = Liter |" & vbCrLf, 0, False)
            TB.CZ(5, "Column 7-8 | measured Liter/Minute | measured Pulse/Minute" & vbCrLf, 0, False)
            TB.CZ(5, " No |    Sec =   Min *  L/Min *  Corr =  Liter | mL/Min |  P/Min" & vbCrLf, 0, False)
            TB.CZ(5, ValidationLine() & vbCrLf, 0, False)
        End If

    End Sub
#End Region

#Region "New Line inclusive validation result expected data"
    Public Function ValidationLine()
        ' A 64-hyphen separator used between the blocks of the validation listing.
        Return StrDup(64, "-")
    End Function
#End Region

#Region "Set correction values of heads"
    Public Sub SetCorrections()
        ' Only oHead(1) is checked, so heads 1 to 12 are expected to exist together.
        If oHead(1) IsNot Nothing Then
            For i As Byte = 1 To 12
                oHead(i).PreLastAve_l = F_Set.CB_AG.Checked
                ' The INI correction is a percentage turned into a factor: 2 becomes 1.02.
                oHead(i).PreCor = 1 + M_Var_LAB.oINI.PreCor * 0.01
                oHead(i).VolCor = 1 + M_Var_LAB.oINI.VolCor * 0.01
            Next
        End If
    End Sub
#End Region

#Region "Result structure"
    ''' <summary>
    ''' One parsed result row. The pass flags come from F_SM's last evaluation, not from the text
    ''' line.
    ''' </summary>
    Public Structure Res
        Public Datum As String
        Public Zeit As String
        Public Pressure As Single
        Public Volume As Single
        Public Status As String
        Public Head As Byte
        Public PassPre As Boolean
        Public PassVol As Boolean
    End Structure
#End Region

End Class
