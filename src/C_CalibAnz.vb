''' <summary>
''' Runs the calibration display for one head. SetParam must run first to store the head number and
''' seed the pulse timestamps. Each incoming frame goes to DoCalibHead, which tracks pulse timing
''' over the last 20 switch cycles, converts the raw pressure reading to volts and bar, and rearms
''' the MaschineEin countdown. EinControl is polled to count that down, showing the head's controls
''' while it is above zero and hiding and resetting them once it runs out. CalPressure and CalVolume
''' copy the current readings into the shared M_Var_BT calibration tables.
''' </summary>
Public Class C_CalibAnz
    Private HeadNr As Byte
    Private SwLiter As Boolean
    Private SwLiterAlt As Boolean
    ''' <summary>
    ''' Volts per ADC count: the 12-bit maximum of 4095 counts gives about 10.24 V.
    ''' </summary>
    Private VoltProPoint As Single = 0.0025
    Private MeaVolt As Single = 0
    Private MeaDruck As Single = 0
    Private PressIndAkt As Byte = 0
    Private SwLiterTakt As Short = 0
    Private SwLiterTaktTotal As Short = 0
    ''' <summary>
    ''' Ring of 20 switch cycles. Column 0 holds the frames counted over the whole cycle, and column
    ''' 1 the frames with the switch on.
    ''' </summary>
    Private TaktPause(19, 1) As Short
    Private Pulse20Zeit(19) As Date
    Private VolumZeit As TimeSpan
    Private Pulse20Ind As Byte = 0
    Private TaktSumme20Total As Integer = 0
    Private TaktSumme20 As Integer = 0
    ''' <summary>
    ''' Starts at -21, so it first reaches 1 on the 22nd rising edge. By then every ring slot holds
    ''' a complete cycle and a timestamp from a real edge 20 pulses earlier.
    ''' </summary>
    Private PulseDurchgehend As Integer = -21
    ''' <summary>
    ''' Countdown of remaining EinControl polls. Each frame sets it back to 4.
    ''' </summary>
    Private MaschineEin As Byte = 0

    Public Sub SetParam(ByRef HNr As Byte)
        Dim i As Byte

        HeadNr = HNr

        ' Seeds each slot so the first VolumZeit values have a start time to measure from.
        For i = 0 To 19
            Pulse20Zeit(i) = Date.Now
        Next

    End Sub

    Public Sub DoCalibHead(ByRef p1_LpDruckHigh As Byte,
                           ByRef p2_DruckLow As Byte,
                           ByRef p3_Tasten As Byte,
                           ByRef p5_Schalterstatus As Byte,
                           ByRef p6_Checksum As Byte)
        Dim i As Byte

        SwLiterAlt = SwLiter

        SwLiter = (p5_Schalterstatus And &H1)

        If SwLiter Then
            SwLiterTakt += 1
        End If

        SwLiterTaktTotal += 1

        ' Acts only on the frame where the switch changes from off to on.
        If SwLiter And Not SwLiterAlt Then
            TaktPause(Pulse20Ind, 0) = SwLiterTaktTotal
            TaktPause(Pulse20Ind, 1) = SwLiterTakt

            SwLiterTaktTotal = 0
            SwLiterTakt = 0

            TaktSumme20Total = 0
            TaktSumme20 = 0
            For i = 0 To 19
                TaktSumme20Total += TaktPause(i, 0)
                TaktSumme20 += TaktPause(i, 1)
            Next

            ' This slot was last written 20 edges ago, so VolumZeit spans the last 20 pulses.
            VolumZeit = Date.Now - Pulse20Zeit(Pulse20Ind)
            Pulse20Zeit(Pulse20Ind) = Date.Now

            Pulse20Ind = If(Pulse20Ind >= 19, 0, Pulse20Ind + 1)

            PulseDurchgehend += 1

            F_Cal.L_MeaVo(HeadNr, 0).Text = PulseDurchgehend.ToString("######0")
            ' On-time as a percentage of all frames. For example, 30 on-frames out of 100 displays
            ' "30/70".
            F_Cal.L_MeaVo(HeadNr, 1).Text = (100.0 * (CDbl(TaktSumme20) / CDbl(TaktSumme20Total))).ToString("##") & "/" & (100 - (100.0 * (CDbl(TaktSumme20) / CDbl(TaktSumme20Total)))).ToString("##")

            F_Cal.C1SuperTooltip1.SetToolTip(F_Cal.L_MeaVo(HeadNr, 1), "Takt/Pause = " & (100.0 * (CDbl(TaktSumme20) / CDbl(TaktSumme20Total))).ToString("##") & "/" & (100.0 - (100.0 * (CDbl(TaktSumme20) / CDbl(TaktSumme20Total)))).ToString("##") & " [%]   (" & PulseDurchgehend.ToString("######0") & ")")

            If PulseDurchgehend > 0 Then
                ' Pulses per minute: 20 pulses in 0.5 minutes shows 40.000. Slot 2 divides this by
                ' the calibration speed setting.
                F_Cal.L_MeaVo(HeadNr, 4).Text = (20 / VolumZeit.TotalMinutes).ToString("#0.000")
                F_Cal.L_MeaVo(HeadNr, 2).Text = (20 / VolumZeit.TotalMinutes / CDbl(F_Cal.NUD_CalSpeed.Value)).ToString("#0.000")

                F_Cal.L_MeaVo(HeadNr, 2).BackColor = Color.Yellow
            Else
                F_Cal.L_MeaVo(HeadNr, 2).BackColor = SystemColors.Control
            End If

        End If

        ' The low nibble of p1 is the high byte. For example, p1=&H12 and p2=&H34 give &H234 = 564
        ' counts, which is 1.410 V.
        MeaVolt = VoltProPoint * (256 * (p1_LpDruckHigh And &HF) + p2_DruckLow)
        MeaDruck = F_TE.U2P(MeaVolt, HeadNr)

        F_Cal.L_MeaPr(HeadNr, 0).Text = MeaDruck.ToString("#0.00")
        F_Cal.L_MeaPr(HeadNr, 1).Text = MeaVolt.ToString("#0.000")
        F_Cal.GL_Zero(HeadNr).Value = (MeaVolt * 1000)

        ' Picks the nearest calibration point for the voltage: under 1 V gives 0, 1.41 V gives 1,
        ' and 9 V or more gives 5.
        PressIndAkt = If(MeaVolt < 1, 0, If(MeaVolt < 3, 1, If(MeaVolt < 5, 2, If(MeaVolt < 7, 3, If(MeaVolt < 9, 4, 5)))))

        For i = 0 To 5
            F_Cal.L_CalPr(HeadNr, i).ForeColor = If(i = PressIndAkt, Color.Red, Color.Black)
        Next

        F_Cal.L_MeaVo(HeadNr, 0).ForeColor = IIf(SwLiter, Color.Red, Color.Black)

        MaschineEin = 4

    End Sub

    Public Sub CalPressure()
        Dim i As Integer
        Dim IndLow As Integer
        Dim Steigung As Single = 0

        ' Does nothing unless a frame arrived within the last four EinControl polls.
        If MaschineEin > 0 Then

            SetPressure(PressIndAkt, MeaVolt, Color.LightGreen)

            'runter
            IndLow = 9
            ' Searches downward for the nearest point already stored directly (light green). An
            ' IndLow of 9 means none was found.
            For i = PressIndAkt - 1 To 0 Step -1
                If F_Cal.L_CalPr(HeadNr, i).BackColor = Color.LightGreen Then
                    IndLow = i
                    Exit For
                End If
            Next
            If IndLow < 9 Then
                ' CalPr at PressIndAkt now equals MeaVolt, because SetPressure just wrote it. For
                ' example, index 3 at 5.0 V and index 1 at 2.0 V give a slope of 1.5, so index 2
                ' is filled with 3.5.
                Steigung = (M_Var_BT.CalPr(HeadNr, PressIndAkt) - M_Var_BT.CalPr(HeadNr, IndLow)) / (PressIndAkt - IndLow)
                For i = (PressIndAkt - 1) To (IndLow + 1) Step -1
                    SetPressure(i, (MeaVolt - ((PressIndAkt - i) * Steigung)), Color.LightBlue)
                Next
            End If

            'hoch
            IndLow = 9
            For i = PressIndAkt + 1 To 5
                If F_Cal.L_CalPr(HeadNr, i).BackColor = Color.LightGreen Then
                    IndLow = i
                    Exit For
                End If
            Next
            If IndLow < 9 Then
                ' Both differences are negative here, so a rising curve still gives a positive
                ' slope.
                Steigung = (M_Var_BT.CalPr(HeadNr, PressIndAkt) - M_Var_BT.CalPr(HeadNr, IndLow)) / (PressIndAkt - IndLow)
                For i = (PressIndAkt + 1) To (IndLow - 1)
                    SetPressure(i, (MeaVolt + ((i - PressIndAkt) * Steigung)), Color.LightBlue)
                Next
            Else
                ' With no stored point above, Steigung still holds the downward slope, or 0 if
                ' none was found. A positive slope is extrapolated up to index 5.
                If Steigung > 0 Then
                    For i = (PressIndAkt + 1) To 5
                        SetPressure(i, (MeaVolt + ((i - PressIndAkt) * Steigung)), Color.LightBlue)
                    Next
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Sets the point's label, colours the head caption, and stores the value in the shared table.
    ''' Index 0 also moves the zero gauge's second pointer.
    ''' </summary>
    Private Sub SetPressure(i As Byte, MV As Single, c As Color)
        F_Cal.L_CalPr(HeadNr, i).BackColor = c
        F_Cal.L_Head(HeadNr).BackColor = c

        F_Cal.L_CalPr(HeadNr, i).Text = MV.ToString("#0.000")

        M_Var_BT.CalPr(HeadNr, i) = MV

        If i = 0 Then
            F_Cal.GL_Zero(HeadNr).MorePointersValue_0 = (MV * 1000)
        End If
    End Sub

    Public Sub CalVolume()
        Dim vSoll As Single

        If F_Cal.CB_cpfvc.Checked Then
            ' Divides out pressure when the checkbox is set: 2.000 at 10.00 bar gives 1.818.
            vSoll = Val(F_Cal.L_MeaVo(HeadNr, 2).Text) / (1 + (Val(F_Cal.L_MeaPr(HeadNr, 0).Text) / 100))
        Else
            vSoll = Val(F_Cal.L_MeaVo(HeadNr, 2).Text)
        End If

        ' Stores nothing until the pulse warm-up has finished.
        If PulseDurchgehend > 0 Then
            F_Cal.L_MeaVo(HeadNr, 3).BackColor = Color.LightGreen
            F_Cal.L_MeaVo(HeadNr, 3).Text = vSoll.ToString("#0.000")

            M_Var_BT.CalVo(HeadNr, 1) = vSoll
        End If


    End Sub

    Public Function EinControl() As String
        'ADconverter prüfen ob Head<6 eingeschaltet werden kann
        If M_Var_LAB.oINI.ADConv And HeadNr < 6 Then
            MaschineEin = 4
        End If

        ' Each poll uses up one count, so about four polls without a frame switch the head off.
        If MaschineEin > 0 Then
            MaschineEin -= 1

            F_Cal.L_Head(HeadNr).ForeColor = Color.White
            F_Cal.L_Head(HeadNr).BackColor = Color.Green

            F_Cal.L_CalPr(HeadNr, 0).Visible = True
            F_Cal.L_CalPr(HeadNr, 1).Visible = True
            F_Cal.L_CalPr(HeadNr, 2).Visible = True
            F_Cal.L_CalPr(HeadNr, 3).Visible = True
            F_Cal.L_CalPr(HeadNr, 4).Visible = True
            F_Cal.L_CalPr(HeadNr, 5).Visible = True

            F_Cal.L_MeaVo(HeadNr, 3).Visible = True

            F_Cal.G_Zero(HeadNr).Visible = True
        Else
            F_Cal.L_Head(HeadNr).ForeColor = Color.Black
            F_Cal.L_Head(HeadNr).BackColor = SystemColors.Control

            F_Cal.L_CalPr(HeadNr, 0).Visible = False
            F_Cal.L_CalPr(HeadNr, 1).Visible = False
            F_Cal.L_CalPr(HeadNr, 2).Visible = False
            F_Cal.L_CalPr(HeadNr, 3).Visible = False
            F_Cal.L_CalPr(HeadNr, 4).Visible = False
            F_Cal.L_CalPr(HeadNr, 5).Visible = False

            F_Cal.L_MeaVo(HeadNr, 3).Visible = False

            F_Cal.G_Zero(HeadNr).Visible = False

            ' Clears readings and resets the pulse warm-up, so measuring restarts from -21 when
            ' frames return.
            CalPreNotReady()
            CalVolNotReady()
        End If

        ' Returns the head number as text once a valid pulse rate exists, otherwise an empty
        ' string.
        Return IIf(PulseDurchgehend >= 1, HeadNr.ToString("#0"), "")

    End Function

    Public Function IsEin() As Byte
        Return If(MaschineEin > 0, 1, 0)
    End Function

    Private Sub CalPreNotReady()
        F_Cal.L_MeaPr(HeadNr, 0).Text = "-.--"
        F_Cal.L_MeaPr(HeadNr, 1).Text = "-.---"

    End Sub

    Private Sub CalVolNotReady()
        PulseDurchgehend = -21
        F_Cal.L_MeaVo(HeadNr, 0).Text = "--"
        F_Cal.L_MeaVo(HeadNr, 4).Text = "-.---"
        F_Cal.L_MeaVo(HeadNr, 2).Text = "-.---"

        F_Cal.L_MeaVo(HeadNr, 2).BackColor = SystemColors.Control
        F_Cal.L_MeaVo(HeadNr, 3).ForeColor = Color.Black

    End Sub

End Class
