' Runs one test head's state machine from each raw reading of pressure, key level and switch bits.
' DoMachine turns the key level into hold counters and mirrors the switches onto labels. While the
' head runs, it keeps a six-slot pressure/volume history and estimates flow from liter-switch
' pulses. It ends a measurement at low pressure or on a manual status, picking the last pressure
' peak as the result. Each DoMachine call reloads MaschineEin, which EinControl counts down to
' show whether readings are still arriving.
Option Explicit On

Imports System.Math

Public Class C_Head

    Public HeadNr As Byte
    ''' <summary>
    ''' Each counter counts the calls in which the key level sat in its band, so it measures how
    ''' long a key is held; all three reset when the level rises above KeyUp_Gre.
    ''' </summary>
    Dim KeyRed As UInt16 : Dim KeyGreen As UInt16 : Dim KeyStart As UInt16
    Dim SwLiter As Boolean
    Dim SwDrMan As Boolean
    Dim SwCupUp As Boolean
    Dim OutBlow As Boolean
    Dim OutMans As Boolean
    Dim OutCupU As Boolean
    Public PreCor As Single
    Public VolCor As Single
    ''' <summary>
    ''' Becomes True only once a running head first reads more than 0.4 pressure; pulse counting and
    ''' plotting wait for it.
    ''' </summary>
    Dim RealyRun As Boolean = False
    ''' <summary>
    ''' Flow estimate in liters per minute; it is reset to Cal_LiterProMin at each start and then
    ''' nudged toward the measured rate.
    ''' </summary>
    Dim LiterProMin As Single = 28
    Dim LiterProMinMea As Single = 0
    Dim RunTimeMin As Single
    Dim StartTime1P As Date
    Dim RunTimeMin1P As Single
    Dim SwLiteralt As Boolean = False

    Dim PulseCurMea As Integer = 0

    Dim DruckRes As Single
    Dim VolumRes As Single
    ''' <summary>
    ''' Slot 0 is the newest reading and slot 5 the oldest; every running call shifts each slot one
    ''' place older.
    ''' </summary>
    Dim DruckCur0 As Single : Dim VolumCur0 As Single
    Dim DruckCur1 As Single : Dim VolumCur1 As Single
    Dim DruckCur2 As Single : Dim VolumCur2 As Single
    Dim DruckCur3 As Single : Dim VolumCur3 As Single
    Dim DruckCur4 As Single : Dim VolumCur4 As Single
    Dim DruckCur5 As Single : Dim VolumCur5 As Single
    ''' <summary>
    ''' Counts consecutive readings where pressure fell; a reading that does not fall resets it to
    ''' 0.
    ''' </summary>
    Dim ZykCountFall As Int16 = 0

    Dim MaschineEin As Byte = 0
    ''' <summary>
    ''' A rejected reading sets this False, so the check fails on the next call and that reading is
    ''' accepted; at most one reading in a row is dropped.
    ''' </summary>
    Dim PrValid As Boolean = True
    Dim ErrorCount As Integer = 0
    Dim ColorLLG As Color = Color.FromArgb(208, 255, 208)
    Dim ColorLLR As Color = Color.FromArgb(255, 208, 208)
    Public PreLastAve As Single = 0
    Public PreLastAve_l As Boolean = False

    Public Sub DoMachine(ByRef p1_LpDruckHigh As Byte, ByRef p2_DruckLow As Byte, ByRef p3_Tasten As Byte, ByRef p5_Schalterstatus As Byte)

        ' With thresholds ordered KeyUp_Gre > KeyGreRed > KeyRedLow, at most one counter grows per
        ' call: green, red or start, from highest band to lowest.
        If p3_Tasten > F_Set.KeyUp_Gre Then
            KeyGreen = 0 : KeyRed = 0 : KeyStart = 0
        End If
        KeyGreen += If(F_Set.KeyUp_Gre > p3_Tasten And p3_Tasten >= F_Set.KeyGreRed, 1, 0)
        KeyRed += If(F_Set.KeyGreRed > p3_Tasten And p3_Tasten >= F_Set.KeyRedLow, 1, 0)
        KeyStart += If(F_Set.KeyRedLow > p3_Tasten, 1, 0)

        ' Nonzero masked bits convert to True.
        SwLiter = p5_Schalterstatus And &H1
        SwDrMan = p5_Schalterstatus And &H4
        SwCupUp = p5_Schalterstatus And &H8
        OutCupU = p5_Schalterstatus And &H20
        OutMans = p5_Schalterstatus And &H40
        OutBlow = p5_Schalterstatus And &H80

        F_TE.L_Start(HeadNr).BackColor = If(KeyStart > 0, Color.Black, If(KeyGreen > 0, Color.Green, If(KeyRed > 0, Color.Red, Color.Transparent)))

        F_TE.L_OL(HeadNr).BackColor = If(SwLiter, Color.Brown, Color.Transparent)
        F_TE.L_OM(HeadNr).BackColor = If(SwDrMan, Color.Green, Color.Transparent)
        F_TE.L_OR(HeadNr).BackColor = If(SwCupUp, Color.Blue, Color.Transparent)
        F_TE.L_UL(HeadNr).BackColor = If(OutBlow, Color.Red, Color.Transparent)
        F_TE.L_UM(HeadNr).BackColor = If(OutMans, Color.Red, Color.Transparent)
        F_TE.L_UR(HeadNr).BackColor = If(OutCupU, Color.Red, Color.Transparent)

        If F_TE.run(HeadNr) Then
            ' One tick is 100 ns, so 600,000,000 ticks make one minute; for example, 30 s elapsed
            ' gives 0.5.
            RunTimeMin = (Date.Now.Ticks - F_TE.StartTime(HeadNr)) / 600000000
            DruckCur5 = DruckCur4 : VolumCur5 = VolumCur4
            DruckCur4 = DruckCur3 : VolumCur4 = VolumCur3
            DruckCur3 = DruckCur2 : VolumCur3 = VolumCur2
            DruckCur2 = DruckCur1 : VolumCur2 = VolumCur1
            DruckCur1 = DruckCur0 : VolumCur1 = VolumCur0

            ' The low nibble of the high byte and the low byte form a 12-bit raw value; for
            ' example, 0x12 and 0x10 give 2*256+16 = 528, and 528/400 = 1.32 before U2P and
            ' PreCor.
            DruckCur0 = PreCor * F_TE.U2P(((256 * (p1_LpDruckHigh And &HF) + p2_DruckLow) / 400), HeadNr)
            ' Volume comes from elapsed time times the flow estimate, not from the pulse count.
            VolumCur0 = VolCor * LiterProMin * RunTimeMin ' V = Q * T

            ' Right after the history is cleared, zero slots pull this average down.
            PreLastAve = (DruckCur0 + DruckCur1 + DruckCur2 + DruckCur3 + DruckCur4 + DruckCur5) / 6


            If DruckCur0 >= DruckCur1 Then ZykCountFall = 0 Else ZykCountFall += 1

            ' Pulse n is n-1 intervals after the first pulse; for example, 11 pulses in 2 minutes
            ' give 10/2 = 5 before dividing by CalVo. The estimate moves 1/100 of the gap on every
            ' call, not only on pulses.
            If PulseCurMea >= 10 Then
                LiterProMinMea = (PulseCurMea - 1) / RunTimeMin1P / CalVo(HeadNr, 1)
                LiterProMin += (LiterProMinMea - LiterProMin) / 100
            End If

            ' A pulse is a rising edge of the liter switch; SwLiteralt tracks the switch even
            ' before RealyRun, so a switch already high at start is not counted.
            If RealyRun And SwLiter And Not SwLiteralt Then
                PulseCurMea += 1
                If PulseCurMea = 1 Then
                    StartTime1P = Date.Now : RunTimeMin1P = 999999
                Else
                    RunTimeMin1P = Date.Now.Subtract(StartTime1P).TotalMinutes
                End If

                F_TE.L_Speed(HeadNr).Text = LiterProMinMea.ToString("#0.000")

                F_TE.C1SuperTooltip1.SetToolTip(F_TE.L_OL(HeadNr), LiterProMinMea.ToString("#.000") & " Liter/Minute detected<BR>" & LiterProMin.ToString("#.000") & " Liter/Minute corrected<BR>" & PulseCurMea.ToString("###") & " Pulse Total")
                If F_TE.ShowTakt = HeadNr Then
                    ' The Y value steps from 0.10 to 0.19 and wraps every ten pulses.
                    F_TE.M(16).Y.Add(((PulseCurMea - 1) Mod 10) / 100 + 0.1) : F_TE.M(16).X.Add(VolumCur0)
                    TB.CZ(5, xbStr(PulseCurMea, 3) & " | " & xbStr(RunTimeMin * 60, 6, 2) & " = " & xbStr(RunTimeMin, 5, 3) & " * " & xbStr(LiterProMin, 6, 3) & " * " & xbStr(VolCor, 5, 3) & " = " & xbStr(VolumCur0, 6, 2) & " | " & xbStr(LiterProMinMea, 6, 3) & " | " & xbStr((PulseCurMea - 1) / RunTimeMin1P, 6, 3) & vbCrLf)
                End If

            End If
            SwLiteralt = SwLiter

            ' On the first reading above 0.4, the volume, pulse count, flow estimate and clock
            ' restart, so volume is counted from the pressure rise.
            If RealyRun = False And DruckCur0 > 0.4 Then
                RealyRun = True
                RunTimeMin = 0
                VolumCur0 = 0
                PulseCurMea = 0
                LiterProMin = Cal_LiterProMin : LiterProMinMea = 0
                F_TE.StartTime(HeadNr) = Date.Now.Ticks
                If F_TE.ShowTakt = HeadNr Then
                    TB.CZ(5, "Start at DateTimeNow:" & vbCrLf) : TB.CZZ(5)
                End If
            End If

            ' A rejected reading is counted and is not plotted below.
            If PrValid And VolumCur0 > 5 And Abs((DruckCur0 - DruckCur1) / DruckCur1) > 0.02 Then ' Druckänderung zur letzten > 2%
                ErrorCount += 1 : F_TE.L_Error(HeadNr).Text = ErrorCount.ToString : PrValid = False
            Else
                PrValid = True
            End If
            ' Shows the change from the previous reading in parts per thousand.
            If ShowPressureSpeed Then F_TE.L_Error(HeadNr).Text = Int((DruckCur0 - DruckCur1) / DruckCur1 * 1000).ToString ' here L_Error.Text = Speed

            If PrValid AndAlso RealyRun Then
                F_TE.M(HeadNr).Y.Add(If(PreLastAve_l, PreLastAve, DruckCur0)) : F_TE.M(HeadNr).X.Add(VolumCur0)
                If F_Set.NUD_UncCha.Value = HeadNr Then F_TE.M(14).Y.Add(DruckCur0 / PreCor) : F_TE.M(14).X.Add(VolumCur0 / VolCor)
            End If

            F_TE.L_Press(HeadNr).BackColor = IIf((DruckCur0 > Val(F_SM.TB_MinP.Text)), ColorLLG, ColorLLR)
            F_TE.L_Volum(HeadNr).BackColor = IIf((VolumCur0 > Val(F_SM.TB_MinV.Text)), ColorLLG, ColorLLR)

            F_TE.L_Press(HeadNr).Text = DruckCur0.ToString("#0.00") : F_TE.L_Volum(HeadNr).Text = VolumCur0.ToString("#0.00")
            ' A key held for more than three calls during a run sets a manual status of R or G,
            ' which ends the measurement below.
            If KeyRed > 3 Then
                F_TE.MDS(HeadNr) = "R"
                II = HeadNr - 1 : AA = "TestStop" : KeyRed = 0
            ElseIf KeyGreen > 3 Then
                F_TE.MDS(HeadNr) = "G"
                II = HeadNr - 1 : AA = "TestStop" : KeyGreen = 0
            End If

            ' Stop Messung
            If DruckCur0 < oINI.LimitOfLow And VolumCur0 > 3 Or F_TE.MDS(HeadNr) <> "-" Then   '  % von größter Menge
                ' If volume crosses 3 on this very reading, the history has no usable peak, so
                ' only ResShow is called.
                If VolumCur0 > 3 And VolumCur1 <= 3 Then
                    F_TE.ResShow(HeadNr)
                Else

                    ' Walks back to the newest slot that is higher than the one before it, which
                    ' is the last maximum. For example, 1.0, 1.2, 1.5, 1.4 picks slot 2.
                    If DruckCur0 > DruckCur1 Then
                        F_TE.L_StZyk(HeadNr).Text = "0" : DruckRes = DruckCur0 : VolumRes = VolumCur0
                    ElseIf DruckCur1 > DruckCur2 Then
                        F_TE.L_StZyk(HeadNr).Text = "1" : DruckRes = DruckCur1 : VolumRes = VolumCur1
                    ElseIf DruckCur2 > DruckCur3 Then
                        F_TE.L_StZyk(HeadNr).Text = "2" : DruckRes = DruckCur2 : VolumRes = VolumCur2
                    ElseIf DruckCur3 > DruckCur4 Then
                        F_TE.L_StZyk(HeadNr).Text = "3" : DruckRes = DruckCur3 : VolumRes = VolumCur3
                    ElseIf DruckCur4 > DruckCur5 Then
                        F_TE.L_StZyk(HeadNr).Text = "4" : DruckRes = DruckCur4 : VolumRes = VolumCur4
                    Else
                        F_TE.L_StZyk(HeadNr).Text = "M" : F_TE.L_StZyk(HeadNr).BackColor = Color.Red
                        F_TE.L_Status.Text = "To much readings after last maximum on machine No." & HeadNr & "   ---   Dirty pipes ?   (" & ZykCountFall & ")"
                        F_.RL_Msg.Text = Date.Now & "   ---   " & F_TE.L_Status.Text
                        F_TE.C1SuperTooltip1.SetToolTip(F_TE.L_StZyk(HeadNr), ZykCountFall & " readings after last maximum. Dirty pipes ?")
                        DruckRes = DruckCur5 : VolumRes = VolumCur5
                    End If

                    F_TE.MDY(HeadNr) = DruckRes : F_TE.MDX(HeadNr) = VolumRes

                    F_TE.L_Press(HeadNr).Text = DruckRes.ToString("#0.00") : F_TE.L_Volum(HeadNr).Text = VolumRes.ToString("#0.00")

                    ' Only an automatic stop, with status "-", stores the result.
                    If F_TE.MDS(HeadNr) = "-" Then
                        F_TE.ResAdd(HeadNr) : F_TE.ResShow(HeadNr) '  Keine Automatische Speicherung wenn Manuell gemessen
                    End If

                End If
                ' Both branches end the run.
                F_TE.run(HeadNr) = False : RealyRun = False
                If F_TE.ShowTakt = HeadNr Then TB.CZ(5, "End at DateTimeNow:" & vbCrLf) : TB.CZ(5, F_TE.ValidationLine & vbCrLf) : TB.WriteLog(5, LogPath & "Liter-Sensor\", "Liter-Sensor-Head" & HeadNr.ToString, True)
            End If

        Else ' OFF 
            ' While idle, holding red for more than two calls changes the status to R, and green
            ' presses are dropped.
            If KeyRed > 2 Then F_TE.StatChange(HeadNr, "R"c) : KeyRed = 0
            KeyGreen = 0
        End If

        ' Holding start for more than one call while idle clears the history and counters,
        ' restarts the clock, sets status "-" and begins the next test.
        If KeyStart > 1 And F_TE.run(HeadNr) = False Then
            KeyStart = 0 : RunTimeMin = 0
            DruckCur0 = 0 : VolumCur0 = 0
            DruckCur1 = 0 : VolumCur1 = 0
            DruckCur2 = 0 : VolumCur2 = 0
            DruckCur3 = 0 : VolumCur3 = 0
            DruckCur4 = 0 : VolumCur4 = 0
            DruckCur5 = 0 : VolumCur5 = 0
            PulseCurMea = 0
            F_TE.L_StZyk(HeadNr).BackColor = Color.Transparent : F_TE.L_StZyk(HeadNr).Text = "+" : F_TE.L_Status.Text = ""
            LiterProMin = Cal_LiterProMin : LiterProMinMea = Cal_LiterProMin : F_TE.StartTime(HeadNr) = Date.Now.Ticks
            F_TE.MDS(HeadNr) = "-"
            F_TE.NextTest(HeadNr)
        End If
        ' Lets EinControl show the head as active for four more of its calls.
        MaschineEin = 4
    End Sub

    ''' <summary>
    ''' Each call uses up one count left by DoMachine: blue while running, green while idle. Once
    ''' four calls pass without a new reading, the label returns to neutral colors.
    ''' </summary>
    Public Sub EinControl()
        If MaschineEin > 0 Then
            MaschineEin -= 1
            If F_TE.run(HeadNr) Then
                F_TE.L_HeaNr(HeadNr).ForeColor = Color.White : F_TE.L_HeaNr(HeadNr).BackColor = Color.Blue
            Else
                F_TE.L_HeaNr(HeadNr).ForeColor = Color.White : F_TE.L_HeaNr(HeadNr).BackColor = Color.Green
            End If
        Else
            F_TE.L_HeaNr(HeadNr).ForeColor = Color.Black : F_TE.L_HeaNr(HeadNr).BackColor = SystemColors.Control
        End If
    End Sub

End Class
