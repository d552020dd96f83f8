' Shows live status for up to twelve machines, each in its own embedded F_BC1 panel, and lets the
' user cycle the serial baud rate. Do_CheckAll reads the received buffer RX2, which holds RX2ind
' bytes in 8-byte records that each start with a machine address from 1 to 12. It updates the
' matching panel, and when T.TraceSelect is 2 it also keeps per-address counters for received
' records, checksum mismatches and missed records. The panels are created each time the form
' becomes visible, so Do_CheckAll needs frm filled first.
Option Strict Off
Option Explicit On


Imports C1.Win.C1FlexGrid

Public Class F_BC1A
    Public frm(11) As F_BC1
    Public ShowAdressDefinition As Boolean = False
    ''' <summary>
    ''' Showing the form creates the panels and hiding it closes them, so frm is only usable while
    ''' the form is visible.
    ''' </summary>
    Private Sub BT_BoardCheck_all_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Dim i As Short
        Dim X As Short = 4
        Dim Y As Short = 5

        'Halt die Form nicht bildschirmfüllend ist	
        Dim sz As Size = SystemInformation.PrimaryMonitorSize

        If Me.Visible = True Then
            If Width > sz.Width Then Width = sz.Width - 50
            If Height > sz.Height Then Height = sz.Height - 50

            WindowsTitle()

            ' The panels form a 4-by-3 grid with 4-pixel gaps, and the row wraps after indexes 3
            ' and 7. Every step uses frm(0)'s size, so all panels are taken to be the same size.
            For i = 0 To 11
                frm(i) = New F_BC1
                frm(i).TopLevel = False
                frm(i).Parent = Me
                frm(i).Location = New System.Drawing.Point(X, Y)
                X = X + frm(0).Width + 4
                If i = 3 Or i = 7 Then Y = Y + frm(0).Height + 4 : X = 4
                frm(i).InstanzIndex = i
                frm(i).Show()
                frm(i).Burstmachine.Text = "Burstmachine" & Str(i + 1)
            Next
        Else
            For i = 0 To 11
                frm(i).Close()
            Next
        End If
    End Sub

#Region "Timer - button - updateForm5 & 6"

    Dim c As String = ""

    ''' <summary>
    ''' Each counter array has 13 slots and is indexed directly by the address byte, so addresses 1
    ''' to 12 need no shift.
    ''' </summary>
    Private Tanz(12) As UInt32
    Private Trx4(12) As UInt32
    Private Trx5(12) As UInt32
    Private Trx6(12) As UInt32
    ''' <summary>
    ''' A slot is cleared when its address is seen and reset after each pass. Starting at MaxValue
    ''' means an address never received counts as missed on the first pass.
    ''' </summary>
    Private Trx7() As UInt32 = {UInt32.MaxValue, UInt32.MaxValue, UInt32.MaxValue, UInt32.MaxValue, UInt32.MaxValue, UInt32.MaxValue, UInt32.MaxValue, UInt32.MaxValue, UInt32.MaxValue, UInt32.MaxValue, UInt32.MaxValue, UInt32.MaxValue, UInt32.MaxValue}
    Private Tpos As Byte
    Private Tfail As Int32 = 0
    Private Tfadr As Int32 = 0
    Private TCS As Byte
    Private Tcount As Int32 = 0

    Public Sub Do_CheckAll()
        Dim Active() As Boolean = New Boolean(11) {}
        Dim ch As Short
        Dim r As Byte

        For Each b In Active

        Next


        ' A 5-byte reply is shown as raw hex on panel II rather than decoded as a record.
        If RX2ind = 5 Then
            frm(II).LCheck1.Text = EA & ": " & aByte2Hex3(RX2).ToString.Substring(0, 12)

        ElseIf RX2ind >= (8 + 0) Then

            For j As Int32 = 0 To RX2ind - 1 Step 8
                ' Address 1 maps to panel 0, and 12 maps to panel 11. Addresses outside that range
                ' skip the display block at 100.
                ch = CShort(RX2(j) - 1)

                If T.TraceSelect = 2 AndAlso RX2(j) > 12 Then
                    Tfadr += 1
                    T.P(0, " adress out of range: " & Tfadr.ToString)
                ElseIf T.TraceSelect = 2 Then
                    Tpos = RX2(j)
                    Trx7(Tpos) = 0
                    ' The checksum covers bytes 1 to 6 of the record and is compared with byte 7.
                    TCS = aByte2CS(RX2, j + 1, j + 6)


                    T.P(Tpos, aByte2Hex3vb(RX2, j, j + 7) & " = " & Byte2Hex(TCS))
                    Tanz(Tpos) += 1
                    T.PX(2, Tpos, Tanz(Tpos))

                    If TCS <> RX2(j + 7) Then
                        Trx4(Tpos) += 1
                        T.PX(3, Tpos, Trx4(Tpos))
                    End If
                    If Tpos = 0 Or Tpos > oINI.NumberOfHeads Then
                        Tfadr += 1
                        T.P(0, " adress out of range: " & Tfadr.ToString)
                    End If
                End If


                If (0 <= ch And ch <= 11) Then
                    r = RX2(3 + j)

                    ' Byte 4 is a bit field: bits 7, 6 and 5 light outputs red, bit 0 lights
                    ' yellow, and bits 3 and 2 light lime.
                    frm(ch).BDO_ABl.BackColor = IIf(RX2(4 + j) And 128, Color.Red, SystemColors.Control)
                    frm(ch).BDO_BPr.BackColor = IIf(RX2(4 + j) And 64, Color.Red, SystemColors.Control)
                    frm(ch).BDO_CUp.BackColor = IIf(RX2(4 + j) And 32, Color.Red, SystemColors.Control)

                    frm(ch).LDI_LP.BackColor = IIf(RX2(4 + j) And 1, Color.Yellow, SystemColors.Control)
                    frm(ch).LDI_CU.BackColor = IIf(RX2(4 + j) And 8, Color.Lime, SystemColors.Control)
                    frm(ch).LDI_MD.BackColor = IIf(RX2(4 + j) And 4, Color.Lime, SystemColors.Control)

                    ' The low nibble of byte 1 and byte 2 form a 12-bit value scaled to 0 to 100.
                    ' For example, nibble 8 with byte 2 at 0 gives 2048/40.96 = 50.0.
                    frm(ch).L_ADW1.Text = (((RX2(1 + j) And &HF) * 256 + RX2(2 + j)) / 40.96).ToString("000.0")  'Druck
                    ' Byte 6 divided by 10.24 tops out at 255/10.24 = 24.9. Bytes 5 and 3 are
                    ' divided by 2.56, so they top out at 99.6.
                    frm(ch).L_ADW2.Text = (RX2(6 + j) / 10.24).ToString("000.0") 'Druck
                    frm(ch).L_ADW3.Text = (RX2(5 + j) / (256 / 100)).ToString("000.0")
                    frm(ch).L_ADW4.Text = (r / (256 / 100)).ToString("000.0")
                    frm(ch).PB_ADW1.Value = (((RX2(1 + j) And &HF) * 256 + RX2(2 + j)) / 40.96)
                    frm(ch).PB_ADW2.Value = (RX2(6 + j) / 10.24)
                    frm(ch).PB_ADW3.Value = (RX2(5 + j) / (256 / 100))
                    frm(ch).PB_ADW4.Value = (r / (256 / 100))
                    ' The thresholds are checked from highest to lowest. Above KeyUp_Gre the
                    ' colour is blue, then lime, then red, and at or below KeyRedLow it is black.
                    frm(ch).PB_ADW4.ForeColor = IIf(r > F_Set.KeyUp_Gre, Color.Blue, IIf(r > F_Set.KeyGreRed, Color.Lime, IIf(r > F_Set.KeyRedLow, Color.Red, Color.Black)))
                    ' The high nibble of byte 1 gives the count, so 0x30 shows 3.
                    frm(ch).LDI_LP.Text = "Liter-Puls: " & ((RX2(1 + j) And &HF0S) / &H10).ToString
                    Active(ch) = True

                End If
            Next

            ' An address still non-zero here got no record this pass and is counted as missed. An
            ' address that was seen is re-armed for the next pass.
            If T.TraceSelect = 2 Then
                For i = 1 To oINI.NumberOfHeads
                    If Trx7(i) <> 0 Then
                        Trx6(i) += 1
                        T.PX(4, i, Trx6(i))
                        T.P(i, "")

                    Else
                        Trx7(i) = (UInt32.MaxValue)
                    End If
                Next
            End If

        End If
        For j As Short = 0 To 11

            frm(j).GroupBoxDI.Visible = Active(j)
            frm(j).GroupBoxDO.Visible = Active(j)
            frm(j).GroupBoxAI.Visible = Active(j)

            frm(j).B_SetAdress.Visible = Not Active(j)
            frm(j).L_WhatToDo.Visible = Not Active(j)
            ' Exactly 8 bytes means exactly one machine answered, which is the only case where
            ' setting an address is offered.
            If RX2ind < (8 + 0) Then
                frm(j).ShowHide(False, "switch on only one machine")
            ElseIf RX2ind = (8 + 0) Then
                frm(j).ShowHide(True, "OK, you can select adress")
            ElseIf RX2ind > (8 + 0) Then
                frm(j).ShowHide(False, "to many machines switched on")
            End If


            ' Inactive panels are reset so that stale indicator colours from an earlier pass don't
            ' linger.
            If Not Active(j) Then
                frm(j).BDO_ABl.BackColor = SystemColors.Control
                frm(j).BDO_BPr.BackColor = SystemColors.Control
                frm(j).BDO_CUp.BackColor = SystemColors.Control
                frm(j).GroupBoxDO.BackColor = SystemColors.Control
                frm(j).LDI_LP.BackColor = SystemColors.Control
                frm(j).LDI_CU.BackColor = SystemColors.Control
                frm(j).LDI_MD.BackColor = SystemColors.Control
            End If

        Next
    End Sub

#End Region
#Region "Form_DoubleClick  WindowsTitle"
    Private Sub F_BCA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        ' The rate cycles through four values. A rate outside this cycle is left unchanged.
        If F_.SerialPort1.BaudRate = 19200 Then
            F_.SerialPort1.BaudRate = 38400
        ElseIf F_.SerialPort1.BaudRate = 38400 Then
            F_.SerialPort1.BaudRate = 57600
        ElseIf F_.SerialPort1.BaudRate = 57600 Then
            F_.SerialPort1.BaudRate = 76800
        ElseIf F_.SerialPort1.BaudRate = 76800 Then
            F_.SerialPort1.BaudRate = 19200
        End If
        WindowsTitle()
    End Sub
    Private Sub WindowsTitle()
        ' Only the text before the first space is kept, so the title must not contain a space of
        ' its own before the rate is appended.
        Me.Text = Me.Text.Split(CChar(" "))(0) & "         (Baudrate: " & F_.SerialPort1.BaudRate & ")"
    End Sub
#End Region

End Class
