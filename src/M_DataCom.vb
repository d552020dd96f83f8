' Runs one acquisition cycle that fills the shared RX2 buffer and its byte count RX2ind from one
' of three sources: a recorded playback when SimModeNr is 1, the AD converter packed into 6-byte
' records when oINI.ADConv is set, or the serial receive buffer RX1. In the serial path it also
' sends command frames, chosen by the pending AA string or by which form is visible. From P1 every
' path traces RX2, optionally logs it, and hands it to the first visible form's processing
' routine. RX1ind is reset so reception into RX1 restarts at index 0 for the next cycle.
Imports System.IO.Ports
Module M_DataCom

    Public Sub DataCom()
        If SimModeNr = 1 Then
            FZ_PlayRecord.GetData()
            GoTo P1
        End If
        If oINI.ADConv Then
            ' Up to three read attempts; the loop stops at the first success (AllSuccess(1) = 0),
            ' otherwise it reopens the converter and logs the code, and after three failures
            ' processing continues with the last readings.
            For x = 1 To 3
                F_AD_Conv.ReadAll(AllVoltages, AllSuccess)
                If AllSuccess(1) = 0 Then Exit For
                errno = AllSuccess(1)
                F_AD_Conv.BMC_AD_Open(False)
                TB.CZ(0, " DateTimeDif: " & errno & " -> " & AllSuccess(1), 255, True)
            Next
            ShowPanel2()
            ' RX2 is rebuilt from index 0 with at most five heads, e.g. NumberOfHeads 8 packs
            ' heads 1 to 5, at most 30 bytes.
            RX2ind = 0 : For i = 1 To Math.Min(5, oINI.NumberOfHeads) : WriteData2RX2(i) : Next
            GoTo P1
        End If
        If F_.SerialPort1.IsOpen And ComRun Then
            ' The whole RX1 array is copied; only the first RX1ind bytes are valid, and that count
            ' moves into RX2ind.
            Array.Copy(RX1, RX2, RX1.Length)
            RX2ind = RX1ind : RX1ind = 0
            ' An empty AA means no pending command, so the boards are polled according to the
            ' visible form, or an address frame is sent once, since SetAdressNr is cleared right
            ' after.
            If AA.Length = 0 Then
                If F_TE.Visible OrElse F_Cal.Visible OrElse F_Check_IM.Visible Then
                    For i = 1 To oINI.NumberOfHeads
                        Dim SS As String = Chr(0) & Chr(i) & Chr(255) & Chr(1) & Chr(1)
                        Send2Board(SS)
                    Next
                ElseIf SetAdressNr > 0 Then
                    Dim SS As String = Chr(0) & Chr(0) & Chr(31) & Chr(2) & Chr(SetAdressNr) & Chr(32) & Chr(1) & Chr(255)
                    Send2Board(SS)
                    SetAdressNr = 0
                ElseIf F_BC1A.Visible Then
                    For i = 1 To 4 * 3
                        Dim SS As String = Chr(0) & Chr(i) & Chr(255) & Chr(1) & Chr(1)
                        Send2Board(SS)
                    Next

                End If
                ' Countdown set to 12 by TestStop: 12 becomes 11 on the next empty-AA cycle, and
                ' the frame is sent on the 11th such cycle, when the count reaches 1.
                If MaschineStart > 0 Then
                    MaschineStart -= 1
                    If MaschineStart = 1 Then
                        Dim SS As String = Chr(0) & Chr(II + 1) & Chr(255)
                        Send2Board(SS)
                    End If
                End If
                GoTo P1
            ElseIf AA = "TestStop" Then
                Dim SS As String = Chr(0) & Chr(II + 1) & Chr(255) : Send2Board(SS)
                SS = Chr(0) & Chr(II + 1) & Chr(255) : Send2Board(SS)
                SS = Chr(0) & Chr(II + 1) & Chr(255) : Send2Board(SS)
                MaschineStart = 12
                AA = ""
            ElseIf AA = "ReadEEprom" Then
                Dim SS As String = Chr(0) & Chr(II + 1) & Chr(31) & Chr(EA) & Chr(255) : Send2Board(SS) : AA = ""
            ElseIf AA = "Output1" Then
                Dim SS As String = Chr(0) & Chr(II + 1) & Chr(255) : Send2Board(SS) : AA = ""
            ElseIf AA = "Output2" Then
                Dim SS As String = Chr(0) & Chr(II + 1) & Chr(255) : Send2Board(SS) : AA = ""
            ElseIf AA = "CupUp0" Then
                Dim SS As String = Chr(0) & Chr(II + 1) & Chr(255) : Send2Board(SS) : AA = ""
            ElseIf AA = "CupUp1" Then
                Dim SS As String = Chr(0) & Chr(II + 1) & Chr(255) : Send2Board(SS) : AA = ""
            ElseIf AA = "Manschette0" Then
                Dim SS As String = Chr(0) & Chr(II + 1) & Chr(255) : Send2Board(SS) : AA = ""
            ElseIf AA = "Manschette1" Then
                Dim SS As String = Chr(0) & Chr(II + 1) & Chr(255) : Send2Board(SS) : AA = ""
            ElseIf AA = "Blow0" Then
                Dim SS As String = Chr(0) & Chr(II + 1) & Chr(255) : Send2Board(SS) : AA = ""
            ElseIf AA = "Blow1" Then
                Dim SS As String = Chr(0) & Chr(II + 1) & Chr(255) : Send2Board(SS) : AA = ""
            ElseIf AA = "SendXbytesY" Then
                ' Byte values come from the bench text boxes through Val; AA is not cleared here,
                ' so this frame is sent again each cycle until AA changes.
                Dim SS As String = Chr(0) & Chr(0) & Chr(42) & Chr(Val(F_Bench.TextBox1.Text)) & Chr(Val(F_Bench.TextBox2.Text)) & Chr(0) & Chr(0) & Chr(255)
                Send2Board(SS)
            Else : For i = 1 To 12
                    Dim SS As String = Chr(0) & Chr(i) & Chr(255) & Chr(1) & Chr(1)
                    Send2Board(SS)
                Next
            End If
        End If
P1:
        T.TraceRX2Burst()
        TraceSelect1a()
        If F_TE.nRunningsHeads = 0 Then TB.WriteLogInterval(0, LogPath & LogPath_InpDevWork & "\", LogPath_InpDevWork, False, True)
        If LogInpData.Running Then
            ' A header line is written only when the number of running heads changes, marking
            ' where each segment of raw bytes begins.
            If F_TE.nRunningsHeads <> nRHalt Then
                nRHalt = F_TE.nRunningsHeads
                LogInpData.WriteStringLine("//Heads activ: " & nRHalt.ToString)
            End If
            LogInpData.WriteAByte(RX2, RX2ind)
            F_.RL_Record.Text = LogInpData.Length.ToString & " Bytes"
        End If

        ' Only the first visible form in this order processes RX2; GoTo P2 skips the rest.
        If F_TE.Visible Then F_TE.Do_BT() : GoTo P2
        If F_BC1A.Visible Then F_BC1A.Do_CheckAll() : GoTo P2
        If F_Cal.Visible Then F_Cal.Do_Cal() : GoTo P2
        If F_AD_Check.Visible Then F_AD_Check.Do_ADcheck() : GoTo P2
        If F_Check_IM.Visible Then F_Check_IM.DO_ButtonControl() : GoTo P2

P2:
    End Sub
    Private Sub WriteData2RX2(i As Byte)
        ' A head yields a record only if one of its three channels exceeds 0.05, so idle heads add
        ' no bytes.
        If AllVoltages(aKanal(i) + 0) > 0.05 Or AllVoltages(aKanal(i) + 1) > 0.05 Or AllVoltages(aKanal(i) + 2) > 0.05 Then
            ' Worked example: 2.5 V gives Temp 1000, tL = 3 (quotient by 256), tH = 232
            ' (remainder); 4.0 V gives Druck 100; with Gate 1 the XOR checksum is 142.
            Dim Temp As Short = Int(AllVoltages(aKanal(i) + 0) * 400)
            Dim Druck As Byte = Int(AllVoltages(aKanal(i) + 1) * 25)
            Dim Gate As Byte = If(AllVoltages(aKanal(i) + 2) > 5, 1, 0)
            Dim tL As Byte = Int(Temp / 256)
            Dim tH As Byte = Temp - tL * 256
            Dim cs As Byte = tL Xor tH Xor Druck Xor Gate
            RX2(RX2ind + 0) = i : RX2(RX2ind + 1) = tL : RX2(RX2ind + 2) = tH
            RX2(RX2ind + 3) = Druck : RX2(RX2ind + 4) = Gate : RX2(RX2ind + 5) = cs : RX2ind += 6
        End If
    End Sub
    Private Sub ShowPanel2()
        If F_.Panel2.Visible Then
            ' Each of the 16 channels shows its voltage to three decimals, or "Err.:" plus its
            ' code when that read failed.
            For i = 1 To 16 : L_Voltages(i).Text = If(AllSuccess(i) = 0, AllVoltages(i).ToString("##0.000"), "Err.:" & AllSuccess(i)) : Next
        End If
    End Sub
    Private Sub Send2Board(ByRef SS As String)
        If F_.SerialPort1.IsOpen Then F_.SerialPort1.Write(SS)
    End Sub

    Public Sub TraceSelect1a()
        If T.TraceSelect = 1 Then
            ' T.Length counts how often each RX2ind value occurs, with every count of 96 or more
            ' pooled in slot 96.
            If RX2ind < 96 Then T.Length(RX2ind) += 1 Else T.Length(96) += 1
            T.P(2, aByte2Hex3(RX2))  '0
            T.P(3, RX2ind)           '1
            T.P(5, Array2String(T.Length, 0, 23, 6))  '2
            T.P(7, Array2String(T.Length, 24, 47, 6)) '3
            T.P(9, Array2String(T.Length, 48, 71, 6)) '4
            T.P(11, Array2String(T.Length, 72, 96, 6)) '5
        End If
    End Sub
End Module
