''' <summary>
''' A serial-port terminal form that opens the port chosen by number and settings boxes, shows its
''' modem control lines, and echoes traffic. Shown loads the port number from oINI, starts Timer1
''' and opens the port, and only then sets FormReady, so that setting the port number there does not
''' reopen the port. Each settings edit is checked by the TextChanged handler, which then reopens
''' the port. Keystrokes and received data light L_TX or L_RX and reload the countdown Delay. Each
''' timer tick repaints the line indicators, copies the text in Recived into TB_RX, and counts Delay
''' down to clear the activity lights.
''' </summary>
Public Class F_COM
    Private FormReady As Boolean = False
    Private Color_Pos As Color = Color.FromArgb(255, 128, 128)
    Private Color_Neg As Color = Color.FromArgb(128, 255, 128)
    Private Color_Non As Color = Color.FromArgb(128, 128, 128)
    Private Delay As Byte
    Private DelayAnz As Byte = 4
    Private Recived As String = ""

    Private Sub F_COM_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        NUD_PortNo.Text = oINI.ComPortNo
        Timer1.Enabled = True
        Com_Open()

        FormReady = True
        L_pos.BackColor = Color_Pos
        L_neg.BackColor = Color_Neg
    End Sub

    Private Sub F_COM_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
        SerialPort1.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If SerialPort1.IsOpen Then

            ' Activity sets Delay to DelayAnz (4), and each tick takes one off: 4, 3, 2, 1, 0, so
            ' the fifth tick after the last activity resets the RX and TX lights.
            If Delay = 0 Then
                L_RX.BackColor = Color_Neg
                L_TX.BackColor = Color_Neg
            End If

            B_DTR.BackColor = If(SerialPort1.DtrEnable, Color_Pos, Color_Neg)
            L_DSR.BackColor = If(SerialPort1.DsrHolding, Color_Pos, Color_Neg)
            B_RTS.BackColor = If(SerialPort1.RtsEnable, Color_Pos, Color_Neg)
            L_CTS.BackColor = If(SerialPort1.CtsHolding, Color_Pos, Color_Neg)
        Else
            L_RX.BackColor = Color_Non
            L_TX.BackColor = Color_Non
            B_DTR.BackColor = Color_Non
            L_DSR.BackColor = Color_Non
            B_RTS.BackColor = Color_Non
            L_CTS.BackColor = Color_Non
        End If

        ' True only on the first tick after activity, so TB_RX is refreshed once per burst rather
        ' than on every tick.
        If Delay = DelayAnz Then
            TB_RX.Text = Recived
        End If

        ' Stops at zero, since Delay is a Byte and cannot go below it.
        Delay -= If(Delay > 0, 1, 0)
    End Sub

    Private Sub Com_Open()
        ' Any earlier port is closed first, so if the chosen port is missing or fails to open, the
        ' port stays closed.
        SerialPort1.Close()

        Dim port As Object() = IO.Ports.SerialPort.GetPortNames
        Dim S As String

        If port.Length = 0 Then
            S = "No Ports exists"
        Else
            S = "Existing Ports: "
            For i As Integer = 0 To port.Length - 1
                S += port(i) & If(i < port.Length - 1, ", ", "")
            Next
        End If

        L_AV_Ports.Text = S

        If String.IsNullOrEmpty(TB_Baud.Text) Then TB_Baud.Text = "300"

        ' The port is configured only when "COM" plus the chosen number is one of the names the
        ' system reports.
        If Array.IndexOf(port, "COM" & NUD_PortNo.Text) >= 0 Then

            With SerialPort1
                .Close()
                .PortName = "COM" & NUD_PortNo.Text
                .BaudRate = CInt(Val(TB_Baud.Text))
                ' "O" gives odd parity, "E" gives even, and any other text gives none.
                .Parity = If(TB_Parity.Text = "O", IO.Ports.Parity.Odd, If(TB_Parity.Text = "E", IO.Ports.Parity.Even, IO.Ports.Parity.None))
                .DataBits = CInt(Val(TB_DataBits.Text))
                ' The numbers 1 and 2 map to the StopBits values One and Two.
                .StopBits = CInt(Val(TB_StopBits.Text))
                .Encoding = System.Text.Encoding.Default()
                Try
                    .Open()
                Catch ex As Exception
                    ' The status label below shows that the port is not open.
                End Try
            End With

        End If

        ' The open state shows in green (Color_Neg), and the closed state in red (Color_Pos).
        L_PortStatus.BackColor = If(SerialPort1.IsOpen, Color_Neg, Color_Pos)
        L_PortStatus.Text = If(SerialPort1.IsOpen, "COM" & NUD_PortNo.Text & " is open", "COM" & NUD_PortNo.Text & " is not open")
    End Sub

    Private Sub B_RTS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_RTS.Click
        SerialPort1.RtsEnable = Not SerialPort1.RtsEnable
        B_RTS.BackColor = If(SerialPort1.RtsEnable, Color_Pos, Color_Neg)
    End Sub

    Private Sub B_DTR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_DTR.Click
        SerialPort1.DtrEnable = Not SerialPort1.DtrEnable
        B_DTR.BackColor = If(SerialPort1.DtrEnable, Color_Pos, Color_Neg)
    End Sub

    ''' <summary>
    ''' Invalid values are replaced with defaults, and each replacement fires this handler again
    ''' before the port is reopened.
    ''' </summary>
    Private Sub TB_Baud_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_Baud.TextChanged, TB_Parity.TextChanged, TB_DataBits.TextChanged, TB_StopBits.TextChanged, NUD_PortNo.TextChanged
        If Val(TB_Baud.Text) <= 0 Then TB_Baud.Text = "300"

        If Not "NEO".Contains(TB_Parity.Text) Then TB_Parity.Text = "N"

        ' Val reads the leading number, so "7x" counts as 7; any value outside 7–8 becomes 8.
        If Val(TB_DataBits.Text) < 7 Or Val(TB_DataBits.Text) > 8 Then TB_DataBits.Text = "8"

        If Val(TB_StopBits.Text) < 1 Or Val(TB_StopBits.Text) > 2 Then TB_StopBits.Text = "1"

        If FormReady Then Com_Open()
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_TX.KeyPress
        L_TX.BackColor = Color_Pos
        Delay = DelayAnz

        ' The TX light and its countdown are set even when the port is closed and nothing is sent.
        If SerialPort1.IsOpen Then SerialPort1.Write(e.KeyChar)
    End Sub

    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' This runs on the port's event thread, not the form's thread.
        Dim s As String = SerialPort1.ReadExisting

        For Each c As String In s
            Recived &= c
        Next

        ' BeginInvoke runs the light and countdown update on the form's thread, where controls may
        ' be changed.
        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(Sub()
                                                                  L_RX.BackColor = Color_Pos
                                                                  Delay = DelayAnz
                                                              End Sub))
    End Sub
End Class
