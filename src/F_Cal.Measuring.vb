' Drives the calibration form. On load it gathers the per-head labels and gauges into arrays
' indexed 1 to 12, creates one C_CalibAnz per head and loads the current calibration. Do_Cal reads
' the shared RX2 buffer, hands each six-entry record to its head, and refreshes the machine count
' and confirmation text. ElevationCal turns temperature and elevation into a flowmeter correction
' factor. SaveCal writes the calibration twice through the shared CalWriter: once to the fixed
' file and once to a timestamped copy.
Imports System.IO
Imports System.Math

Partial Public Class F_Cal
    Inherits System.Windows.Forms.Form

#Region "RX und Werte annehmen"

    Private Sub F_Cal_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Slot 0 of each control array holds oD, so index b from 1 to 12 addresses head b
        ' directly.
        L_Head = New Label() {oD, L_01_Head, L_02_Head, L_03_Head, L_04_Head, L_05_Head, L_06_Head, L_07_Head, L_08_Head, L_09_Head, L_10_Head, L_11_Head, L_12_Head}
        G_Zero = New C1.Win.C1Gauge.C1Gauge() {oD, C1Gauge1, C1Gauge2, C1Gauge3, C1Gauge4, C1Gauge5, C1Gauge6, C1Gauge7, C1Gauge8, C1Gauge9, C1Gauge10, C1Gauge11, C1Gauge12}
        GL_Zero = New C1.Win.C1Gauge.C1LinearGauge() {oD, C1LinearGauge1, C1LinearGauge2, C1LinearGauge3, C1LinearGauge4, C1LinearGauge5, C1LinearGauge6, C1LinearGauge7, C1LinearGauge8, C1LinearGauge9, C1LinearGauge10, C1LinearGauge11, C1LinearGauge12}

        L_MeaPr(1, 0) = L_01_CP : L_MeaPr(2, 0) = L_02_CP : L_MeaPr(3, 0) = L_03_CP
        L_MeaPr(4, 0) = L_04_CP : L_MeaPr(5, 0) = L_05_CP : L_MeaPr(6, 0) = L_06_CP
        L_MeaPr(7, 0) = L_07_CP : L_MeaPr(8, 0) = L_08_CP : L_MeaPr(9, 0) = L_09_CP
        L_MeaPr(10, 0) = L_10_CP : L_MeaPr(11, 0) = L_11_CP : L_MeaPr(12, 0) = L_12_CP

        L_MeaPr(1, 1) = L_01_Volt : L_MeaPr(2, 1) = L_02_Volt : L_MeaPr(3, 1) = L_03_Volt
        L_MeaPr(4, 1) = L_04_Volt : L_MeaPr(5, 1) = L_05_Volt : L_MeaPr(6, 1) = L_06_Volt
        L_MeaPr(7, 1) = L_07_Volt : L_MeaPr(8, 1) = L_08_Volt : L_MeaPr(9, 1) = L_09_Volt
        L_MeaPr(10, 1) = L_10_Volt : L_MeaPr(11, 1) = L_11_Volt : L_MeaPr(12, 1) = L_12_Volt

        L_CalPr(1, 0) = L_01_0 : L_CalPr(1, 1) = L_01_1 : L_CalPr(1, 2) = L_01_2 : L_CalPr(1, 3) = L_01_3 : L_CalPr(1, 4) = L_01_4 : L_CalPr(1, 5) = L_01_5
        L_CalPr(2, 0) = L_02_0 : L_CalPr(2, 1) = L_02_1 : L_CalPr(2, 2) = L_02_2 : L_CalPr(2, 3) = L_02_3 : L_CalPr(2, 4) = L_02_4 : L_CalPr(2, 5) = L_02_5
        L_CalPr(3, 0) = L_03_0 : L_CalPr(3, 1) = L_03_1 : L_CalPr(3, 2) = L_03_2 : L_CalPr(3, 3) = L_03_3 : L_CalPr(3, 4) = L_03_4 : L_CalPr(3, 5) = L_03_5
        L_CalPr(4, 0) = L_04_0 : L_CalPr(4, 1) = L_04_1 : L_CalPr(4, 2) = L_04_2 : L_CalPr(4, 3) = L_04_3 : L_CalPr(4, 4) = L_04_4 : L_CalPr(4, 5) = L_04_5
        L_CalPr(5, 0) = L_05_0 : L_CalPr(5, 1) = L_05_1 : L_CalPr(5, 2) = L_05_2 : L_CalPr(5, 3) = L_05_3 : L_CalPr(5, 4) = L_05_4 : L_CalPr(5, 5) = L_05_5
        L_CalPr(6, 0) = L_06_0 : L_CalPr(6, 1) = L_06_1 : L_CalPr(6, 2) = L_06_2 : L_CalPr(6, 3) = L_06_3 : L_CalPr(6, 4) = L_06_4 : L_CalPr(6, 5) = L_06_5
        L_CalPr(7, 0) = L_07_0 : L_CalPr(7, 1) = L_07_1 : L_CalPr(7, 2) = L_07_2 : L_CalPr(7, 3) = L_07_3 : L_CalPr(7, 4) = L_07_4 : L_CalPr(7, 5) = L_07_5
        L_CalPr(8, 0) = L_08_0 : L_CalPr(8, 1) = L_08_1 : L_CalPr(8, 2) = L_08_2 : L_CalPr(8, 3) = L_08_3 : L_CalPr(8, 4) = L_08_4 : L_CalPr(8, 5) = L_08_5
        L_CalPr(9, 0) = L_09_0 : L_CalPr(9, 1) = L_09_1 : L_CalPr(9, 2) = L_09_2 : L_CalPr(9, 3) = L_09_3 : L_CalPr(9, 4) = L_09_4 : L_CalPr(9, 5) = L_09_5
        L_CalPr(10, 0) = L_10_0 : L_CalPr(10, 1) = L_10_1 : L_CalPr(10, 2) = L_10_2 : L_CalPr(10, 3) = L_10_3 : L_CalPr(10, 4) = L_10_4 : L_CalPr(10, 5) = L_10_5
        L_CalPr(11, 0) = L_11_0 : L_CalPr(11, 1) = L_11_1 : L_CalPr(11, 2) = L_11_2 : L_CalPr(11, 3) = L_11_3 : L_CalPr(11, 4) = L_11_4 : L_CalPr(11, 5) = L_11_5
        L_CalPr(12, 0) = L_12_0 : L_CalPr(12, 1) = L_12_1 : L_CalPr(12, 2) = L_12_2 : L_CalPr(12, 3) = L_12_3 : L_CalPr(12, 4) = L_12_4 : L_CalPr(12, 5) = L_12_5

        ' Columns are not assigned in numeric order: 0 is LP, 1 TP, 2 MPL, 3 CPL and 4 MPM;
        ' readers of L_MeaVo must follow this mapping.
        L_MeaVo(1, 0) = L_LP01 : L_MeaVo(1, 1) = L_TP01 : L_MeaVo(1, 4) = L_MPM01 : L_MeaVo(1, 2) = L_MPL01 : L_MeaVo(1, 3) = L_CPL01
        L_MeaVo(2, 0) = L_LP02 : L_MeaVo(2, 1) = L_TP02 : L_MeaVo(2, 4) = L_MPM02 : L_MeaVo(2, 2) = L_MPL02 : L_MeaVo(2, 3) = L_CPL02
        L_MeaVo(3, 0) = L_LP03 : L_MeaVo(3, 1) = L_TP03 : L_MeaVo(3, 4) = L_MPM03 : L_MeaVo(3, 2) = L_MPL03 : L_MeaVo(3, 3) = L_CPL03
        L_MeaVo(4, 0) = L_LP04 : L_MeaVo(4, 1) = L_TP04 : L_MeaVo(4, 4) = L_MPM04 : L_MeaVo(4, 2) = L_MPL04 : L_MeaVo(4, 3) = L_CPL04
        L_MeaVo(5, 0) = L_LP05 : L_MeaVo(5, 1) = L_TP05 : L_MeaVo(5, 4) = L_MPM05 : L_MeaVo(5, 2) = L_MPL05 : L_MeaVo(5, 3) = L_CPL05
        L_MeaVo(6, 0) = L_LP06 : L_MeaVo(6, 1) = L_TP06 : L_MeaVo(6, 4) = L_MPM06 : L_MeaVo(6, 2) = L_MPL06 : L_MeaVo(6, 3) = L_CPL06
        L_MeaVo(7, 0) = L_LP07 : L_MeaVo(7, 1) = L_TP07 : L_MeaVo(7, 4) = L_MPM07 : L_MeaVo(7, 2) = L_MPL07 : L_MeaVo(7, 3) = L_CPL07
        L_MeaVo(8, 0) = L_LP08 : L_MeaVo(8, 1) = L_TP08 : L_MeaVo(8, 4) = L_MPM08 : L_MeaVo(8, 2) = L_MPL08 : L_MeaVo(8, 3) = L_CPL08
        L_MeaVo(9, 0) = L_LP09 : L_MeaVo(9, 1) = L_TP09 : L_MeaVo(9, 4) = L_MPM09 : L_MeaVo(9, 2) = L_MPL09 : L_MeaVo(9, 3) = L_CPL09
        L_MeaVo(10, 0) = L_LP10 : L_MeaVo(10, 1) = L_TP10 : L_MeaVo(10, 4) = L_MPM10 : L_MeaVo(10, 2) = L_MPL10 : L_MeaVo(10, 3) = L_CPL10
        L_MeaVo(11, 0) = L_LP11 : L_MeaVo(11, 1) = L_TP11 : L_MeaVo(11, 4) = L_MPM11 : L_MeaVo(11, 2) = L_MPL11 : L_MeaVo(11, 3) = L_CPL11
        L_MeaVo(12, 0) = L_LP12 : L_MeaVo(12, 1) = L_TP12 : L_MeaVo(12, 4) = L_MPM12 : L_MeaVo(12, 2) = L_MPL12 : L_MeaVo(12, 3) = L_CPL12

        ' Fills the correction label from the initial NUD values before any head is created.
        ElevationCal()

        C1SuperTooltip1.ShowAlways = True
        For b As Integer = 1 To 12
            ' Do_Cal and the machine count index oHead(1) to oHead(12) without checks, so every
            ' head must exist before the first record is processed.
            oHead(b) = New C_CalibAnz : oHead(b).SetParam(b) '< beim start alle anlegen !
        Next

        CalModus = True : LoadCalibration("F_Cal", CalModus, "")
        ' Starts False after loading, so the freshly loaded calibration counts as unchanged.
        CalToWrite = False

        B_ShowOldCalibs.Enabled = True
        B_CalPr.Enabled = True
        B_CalVo.Enabled = True
        NUD_CalSpeed.Enabled = True
        NUD_Cal_Elevation.Enabled = True
        NUD_Cal_Temperatur.Enabled = True
        TB_Description.Enabled = True
        B_save_close.Enabled = False
    End Sub

    Public Sub Do_Cal()
        Dim i As Short, ii As Byte
        Dim index As Short

        ' RX2 holds records of six entries, a head number followed by five values, and RX2ind is
        ' the filled length; RX2ind = 12 gives records at i = 0 and i = 6.
        For i = 0 To RX2ind - 1 Step 6
            index = RX2(i)
            ' Records with a head number outside 1 to 12 are skipped. The inner loop matches
            ' exactly one ii, so a valid record reaches its head once.
            If (1 <= index And index <= 12) Then
                For ii = 1 To 12
                    If ii = index Then
                        oHead(index).DoCalibHead(RX2(i + 1), RX2(i + 2), RX2(i + 3), RX2(i + 4), RX2(i + 5))
                    End If
                Next
            End If
        Next

        CalButtonText = "Calibrate machine Nr.: "
        MachineCount = 0
        ' Sums IsEin over all twelve heads. Each non-empty EinControl text is appended with ", ",
        ' so the list ends in ", ".
        For i = 1 To 12
            MachineCount += oHead(i).IsEin
            Tmp = oHead(i).EinControl()
            If (Tmp.Length > 0) Then CalButtonText += Tmp + ", "
        Next i

        L_NoHead.Visible = (MachineCount = 0) 'ohne Head einschalten!
        B_CalVo.Text = "You are sure, that the value changes of your calibationvalue (yellow) are minimum?" + CrLf + CrLf + CalButtonText
    End Sub

    Private Sub NUD_SensorRange_ValueChanged(sender As Object, e As System.EventArgs) Handles NUD_SensorRange.ValueChanged
        ' Splits the range into fifths for the four scale labels; a range of 10 shows 2, 4, 6 and
        ' 8.
        L_Sensor1.Text = sender.value / 5
        L_Sensor2.Text = (sender.value / 5) * 2
        L_Sensor3.Text = (sender.value / 5) * 3
        L_Sensor4.Text = (sender.value / 5) * 4
    End Sub

    Private Sub ElevationCal()
        Dim sAcTemp As Decimal
        Dim p_Corr As Single
        ' Offset from 20, used in the linear term of the formula below.
        sAcTemp = NUD_Cal_Temperatur.Value - 20
        ' At temperature 20 and elevation 0 the first two roots are 1, so p_Corr is the root of
        ' 1.0197433366238895, about 1.0098. Raising elevation shrinks the Exp term. Raising
        ' temperature shrinks both the linear term and 293.17/(273.17+T). Either change lowers
        ' p_Corr.
        p_Corr = Sqrt((1.292 - (0.004324 * CDbl(sAcTemp))) / 1.292 * Exp(CDbl(NUD_Cal_Elevation.Value / -7990))) * Sqrt(293.17 / (273.17 + CDbl(NUD_Cal_Temperatur.Value))) * Sqrt(1.0197433366238895)

        ' With p_Corr 1.0098 and speed 10, the label reads 100.98 % and 9.9, because the target
        ' reading is the speed divided by the factor.
        L_EleCal_Observe.Text = (p_Corr * 100).ToString("#00.00") + " %   Observe at your flowmeter: " & (NUD_CalSpeed.Value / p_Corr).ToString("###.#") + " [liter / minute]"
    End Sub
#End Region

#Region "Calibration Save !"
    Private Sub B_cancel_Click(sender As System.Object, e As System.EventArgs) Handles B_cancel.Click
        ' Closes without calling SaveCal, so neither calibration file is written.
        Me.Close()
    End Sub

    Private Sub B_save_close_Click(sender As System.Object, e As System.EventArgs) Handles B_save_close.Click
        SaveCal()
    End Sub

    Public Sub SaveCal()
        'Backupfile
        Directory.CreateDirectory(CalibPath)
        ' Deleting first makes the following AppendText a full rewrite instead of an addition to
        ' the old contents.
        File.Delete(CalibPath + CalFileName)
        CalFile = New FileInfo(CalibPath + CalFileName)
        ' CalWrite writes through the shared CalWriter, so the writer must be assigned before each
        ' call and closed after it.
        CalWriter = CalFile.AppendText
        CalWrite()
        CalWriter.Close()
        'Vergleichsfile
        CalFile = New FileInfo(CalibPath + "BT3-" + Date.Now.ToString("yyyy-MM-dd-HH-mm-ss") + ".CAL")
        CalWriter = CalFile.AppendText
        CalWrite()
        CalWriter.Close()
        ' Marks the calibration as stored before the form closes.
        CalToWrite = False
        Me.Close()
        SensorFakt = NUD_SensorRange.Value / 5 '1,2,3,4 bedeutet Max-Wert von Sensor, völlig unabhängig von sonstigen anzeigbaren Messwerten
    End Sub
#End Region

End Class
