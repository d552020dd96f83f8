' Loads a saved calibration text either into the calibration form's controls or into numeric
' arrays and shared values, depending on the mode string. LoadCalibration reads the text and
' splits it into lines at CRLF. It hands each channel line to SetCalLine, which unpacks 12
' value/flag pairs, and uses GetCalLineValue to find the sensor range by its label. Content is
' found mostly by line position: entries 1 to 6 and 8 are channel rows, 9 the conditions, 12 the
' title, and 13 and 14 the optional pressure block.
Imports System.Drawing.Imaging
Imports System.IO
Imports C1.Win.C1Gauge
Imports C1.Win.C1FlexGrid

Partial Public Class F_Cal
    Inherits System.Windows.Forms.Form

    Public Sub LoadCalibration(ByRef Modus As String, Optional ByRef CalModus As Boolean = True, Optional ByRef PlayRecCalFile As String = "")
        ' If the file is missing, SaveCal is called and existence is checked again; if it is still
        ' missing, End stops the whole program.
        If Not File.Exists(CalibPath & CalFileName) Then
            MsgBox("Calibration File does not exist: " & CalibPath & CalFileName & CrLf & CrLf & "A theoretical calibration will be loaded, can be very unaccurate!!!" & vbCrLf & "You need to calibrate first!!!")
            SaveCal()
        End If
        If Not File.Exists(CalibPath & CalFileName) Then
            MsgBox("Calibration File does not exist: " & CalibPath & CalFileName & CrLf & CrLf & "Generate of a theoretical calibration failed, program terminated!!!")
            End
        End If

        Dim pCal As String
        ' A non-empty PlayRecCalFile is used as the calibration text itself, so the file is not
        ' read, although the existence check above still runs.
        If PlayRecCalFile.Length > 0 Then
            pCal = PlayRecCalFile
        Else
            pCal = File.ReadAllText(CalibPath & CalFileName)
        End If
        Dim CalLine() As String = Split(pCal, vbCrLf)

        Dim btn As Integer
        ' CalArr alternates values and markers: indices 0, 2 and 4 hold speed, elevation and
        ' temperature, while 1, 3, 5 and 6 hold their "C" markers plus the description's.
        Dim CalArr() As String = Split(CalLine(9), ";")
        If Modus = "F_Cal" Then
            SetCalLine(L_CalPr, 0, CalLine(1), Modus, CalModus)       ' MV Vd.W.Bar
            SetCalLine(L_CalPr, 1, CalLine(2), Modus, CalModus)        ' MV Vd.L.MilliBar
            SetCalLine(L_CalPr, 2, CalLine(3), Modus, CalModus)        ' MV LiterPerMin
            SetCalLine(L_CalPr, 3, CalLine(4), Modus, CalModus)        ' MV Milliliter aus Vd.L.
            SetCalLine(L_CalPr, 4, CalLine(5), Modus, CalModus)        ' MV Millimeter Quecksilber
            SetCalLine(L_CalPr, 5, CalLine(6), Modus, CalModus)        ' Digital
            SetCalLine(L_MeaVo, 3, CalLine(8), Modus, CalModus)        ' Mess-Volumen, Millimeter

            For btn = 1 To 12
                ' Column 0 of the label grid is never filled; each gauge's zero pointer is the
                ' row-0 value times 1000, so 0.25 gives 250.
                GL_Zero(btn).MorePointersValue_0 = Val(L_CalPr(btn, 0).Text) * 1000
            Next

            NUD_CalSpeed.Value = Val(CalArr(0))
            NUD_Cal_Elevation.Value = Val(CalArr(2))
            NUD_Cal_Temperatur.Value = Val(CalArr(4))
            ' Element 1 of the split is the text after the [Description] header, up to any later
            ' copy of that marker; a text without the header throws here.
            TB_Description.Text = Split(pCal, "[Description]" & vbCrLf)(1)
            SetTitle(CalLine(12))
            ' Pressure is 2 unless entry 13 is exactly "[Conditions]", in which case entry 14
            ' holds the value.
            NUD_CalPressure.Value = If(CalLine(13) <> "[Conditions]", 2, Val(CalLine(14)))

            ' In calibration mode all fields are white; otherwise only the fields marked "C" turn
            ' light green.
            If CalModus = True Then
                NUD_CalSpeed.BackColor = Color.White
                NUD_Cal_Elevation.BackColor = Color.White
                NUD_Cal_Temperatur.BackColor = Color.White
                TB_Description.BackColor = Color.White
            Else
                NUD_CalSpeed.BackColor = IIf(CalArr(1) = "C", Color.LightGreen, Color.White)
                NUD_Cal_Elevation.BackColor = IIf(CalArr(3) = "C", Color.LightGreen, Color.White)
                NUD_Cal_Temperatur.BackColor = IIf(CalArr(5) = "C", Color.LightGreen, Color.White)
                TB_Description.BackColor = IIf(CalArr(6) = "C", Color.LightGreen, Color.White)
            End If
        Else
            SetCalLine(CalPr, 0, CalLine(1), Modus)       ' MV Vd.W.Bar
            SetCalLine(CalPr, 1, CalLine(2), Modus)        ' MV Vd.L.MilliBar
            SetCalLine(CalPr, 2, CalLine(3), Modus)        ' MV LiterPerMin
            SetCalLine(CalPr, 3, CalLine(4), Modus)        ' MV Milliliter aus Vd.L.
            SetCalLine(CalPr, 4, CalLine(5), Modus)        ' MV Millimeter Quecksilber
            SetCalLine(CalPr, 5, CalLine(6), Modus)        ' Digital
            SetCalLine(CalVo, 1, CalLine(8), Modus)        ' Mess-Volumen, Millimeter

            Cal_LiterProMin = Val(CalArr(0))
            Cal_Description = Split(pCal, "[Description]" & vbCrLf)(1)
            Cal_Pressure = If(CalLine(13) <> "[Conditions]", 2, Val(CalLine(14)))

        End If

        ' GetCalLineValue returns the default 5 when no line mentions the range, so SensorFakt
        ' becomes 1.
        NUD_SensorRange.Value = GetCalLineValue(CalLine, "Sensor Range", 5)
        SensorFakt = GetCalLineValue(CalLine, "Sensor Range", 5) / 5
    End Sub

    Private Sub SetCalLine(ByRef aZiel As Array, ByRef Zeile As Byte, ByRef sCalLine As String, ByRef Modus As String, Optional ByRef CalModus As Boolean = True)
        Dim Sp() As String = Split(sCalLine, ";")
        ' The line needs at least 24 fields: column i takes its value from index 2(i-1) and its
        ' marker from the next index, so column 3 uses 4 and 5.
        For i As Byte = 1 To 12
            If Modus = "F_Cal" Then
                aZiel(i, Zeile).Text = Sp((i - 1) * 2)
                If CalModus Then
                    aZiel(i, Zeile).BackColor = Color.DarkGray
                Else
                    ' "C" gives light green, "P" light blue, and anything else dark gray.
                    aZiel(i, Zeile).BackColor = IIf(Sp((i - 1) * 2 + 1) = "C", Color.LightGreen, IIf(Sp((i - 1) * 2 + 1) = "P", Color.LightBlue, Color.DarkGray))
                End If
            Else
                ' Outside F_Cal the target array receives numbers rather than controls, and no
                ' markers are read.
                aZiel(i, Zeile) = Val(Sp((i - 1) * 2))
            End If
        Next
    End Sub
    Private Function GetCalLineValue(ByVal aCL As Array, ByVal Cont As String, ByVal def As Single) As Object
        For i As Integer = 0 To aCL.Length - 1
            ' Only the first matching line counts, and Val is applied to that whole line.
            If aCL(i).contains(Cont) Then
                def = Val(aCL(i))
                Exit For
            End If
        Next
        Return def
    End Function

End Class
