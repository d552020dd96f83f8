<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_COM
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.NUD_PortNo = New System.Windows.Forms.NumericUpDown
        Me.TB_Baud = New System.Windows.Forms.TextBox
        Me.L_PortStatus = New System.Windows.Forms.Label
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.TB_TX = New System.Windows.Forms.TextBox
        Me.TB_RX = New System.Windows.Forms.TextBox
        Me.TB_Parity = New System.Windows.Forms.TextBox
        Me.TB_DataBits = New System.Windows.Forms.TextBox
        Me.TB_StopBits = New System.Windows.Forms.TextBox
        Me.B_RTS = New System.Windows.Forms.Button
        Me.B_DTR = New System.Windows.Forms.Button
        Me.L_CTS = New System.Windows.Forms.Label
        Me.L_DSR = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.L_RX = New System.Windows.Forms.Label
        Me.L_TX = New System.Windows.Forms.Label
        Me.L_AV_Ports = New System.Windows.Forms.Label
        Me.L_neg = New System.Windows.Forms.Label
        Me.L_pos = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        CType(Me.NUD_PortNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'NUD_PortNo
        '
        Me.NUD_PortNo.Location = New System.Drawing.Point(11, 19)
        Me.NUD_PortNo.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.NUD_PortNo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_PortNo.Name = "NUD_PortNo"
        Me.NUD_PortNo.Size = New System.Drawing.Size(42, 20)
        Me.NUD_PortNo.TabIndex = 0
        Me.NUD_PortNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C1SuperTooltip1.SetToolTip(Me.NUD_PortNo, "COM-Port No<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1-256")
        Me.NUD_PortNo.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'TB_Baud
        '
        Me.TB_Baud.Location = New System.Drawing.Point(59, 19)
        Me.TB_Baud.MaxLength = 6
        Me.TB_Baud.Name = "TB_Baud"
        Me.TB_Baud.Size = New System.Drawing.Size(60, 20)
        Me.TB_Baud.TabIndex = 0
        Me.TB_Baud.Text = "300"
        Me.TB_Baud.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C1SuperTooltip1.SetToolTip(Me.TB_Baud, "Baud<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<b>300</b>; 600; 1200; 2400; 4800; 9600;<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "19200; 38400; 57600; 76800 ")
        '
        'L_PortStatus
        '
        Me.L_PortStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L_PortStatus.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.L_PortStatus.Location = New System.Drawing.Point(8, 43)
        Me.L_PortStatus.Name = "L_PortStatus"
        Me.L_PortStatus.Size = New System.Drawing.Size(504, 28)
        Me.L_PortStatus.TabIndex = 0
        Me.L_PortStatus.Text = "L_PortStatus"
        Me.L_PortStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        CType(Me.C1SuperTooltip1, C1.Win.C1SuperTooltip.C1SuperTooltipBase).Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'TB_TX
        '
        Me.TB_TX.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_TX.Location = New System.Drawing.Point(7, 20)
        Me.TB_TX.Multiline = True
        Me.TB_TX.Name = "TB_TX"
        Me.TB_TX.Size = New System.Drawing.Size(505, 111)
        Me.TB_TX.TabIndex = 0
        Me.C1SuperTooltip1.SetToolTip(Me.TB_TX, "Send Box. Write in me to send.")
        '
        'TB_RX
        '
        Me.TB_RX.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_RX.Location = New System.Drawing.Point(7, 137)
        Me.TB_RX.Multiline = True
        Me.TB_RX.Name = "TB_RX"
        Me.TB_RX.ReadOnly = True
        Me.TB_RX.Size = New System.Drawing.Size(505, 111)
        Me.TB_RX.TabIndex = 1
        Me.C1SuperTooltip1.SetToolTip(Me.TB_RX, "Recive Box")
        '
        'TB_Parity
        '
        Me.TB_Parity.Location = New System.Drawing.Point(125, 19)
        Me.TB_Parity.MaxLength = 1
        Me.TB_Parity.Name = "TB_Parity"
        Me.TB_Parity.Size = New System.Drawing.Size(20, 20)
        Me.TB_Parity.TabIndex = 1
        Me.TB_Parity.Text = "N"
        Me.TB_Parity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C1SuperTooltip1.SetToolTip(Me.TB_Parity, "Parity<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<b>N</b>; E; O")
        '
        'TB_DataBits
        '
        Me.TB_DataBits.Location = New System.Drawing.Point(151, 19)
        Me.TB_DataBits.MaxLength = 1
        Me.TB_DataBits.Name = "TB_DataBits"
        Me.TB_DataBits.Size = New System.Drawing.Size(20, 20)
        Me.TB_DataBits.TabIndex = 100
        Me.TB_DataBits.Text = "8"
        Me.TB_DataBits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C1SuperTooltip1.SetToolTip(Me.TB_DataBits, "Number of Bits<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7; <b>8</b>")
        '
        'TB_StopBits
        '
        Me.TB_StopBits.Location = New System.Drawing.Point(177, 19)
        Me.TB_StopBits.MaxLength = 3
        Me.TB_StopBits.Name = "TB_StopBits"
        Me.TB_StopBits.Size = New System.Drawing.Size(20, 20)
        Me.TB_StopBits.TabIndex = 3
        Me.TB_StopBits.Text = "1"
        Me.TB_StopBits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.C1SuperTooltip1.SetToolTip(Me.TB_StopBits, "Number of Stop-Bits<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<b>1</b>; 1.5; 2")
        '
        'B_RTS
        '
        Me.B_RTS.Location = New System.Drawing.Point(156, 49)
        Me.B_RTS.Name = "B_RTS"
        Me.B_RTS.Size = New System.Drawing.Size(80, 23)
        Me.B_RTS.TabIndex = 4
        Me.B_RTS.Text = "RTS (7)"
        Me.C1SuperTooltip1.SetToolTip(Me.B_RTS, "Click me to invert the voltage on ""RTS"" at Pin (7)")
        Me.B_RTS.UseVisualStyleBackColor = True
        '
        'B_DTR
        '
        Me.B_DTR.Location = New System.Drawing.Point(288, 16)
        Me.B_DTR.Name = "B_DTR"
        Me.B_DTR.Size = New System.Drawing.Size(80, 23)
        Me.B_DTR.TabIndex = 5
        Me.B_DTR.Text = "DTR (4)"
        Me.C1SuperTooltip1.SetToolTip(Me.B_DTR, "Click me to invert the voltage on ""DTR"" at Pin (4)")
        Me.B_DTR.UseVisualStyleBackColor = True
        '
        'L_CTS
        '
        Me.L_CTS.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.L_CTS.Location = New System.Drawing.Point(242, 49)
        Me.L_CTS.Name = "L_CTS"
        Me.L_CTS.Size = New System.Drawing.Size(80, 23)
        Me.L_CTS.TabIndex = 6
        Me.L_CTS.Text = "CTS (8)"
        Me.L_CTS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_CTS, "shows the status of ""CTS"" at Pin (8)")
        '
        'L_DSR
        '
        Me.L_DSR.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.L_DSR.Location = New System.Drawing.Point(70, 49)
        Me.L_DSR.Name = "L_DSR"
        Me.L_DSR.Size = New System.Drawing.Size(80, 23)
        Me.L_DSR.TabIndex = 7
        Me.L_DSR.Text = "DSR (6)"
        Me.L_DSR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_DSR, "shows the status of ""DSR"" at Pin (6)")
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label3.Location = New System.Drawing.Point(374, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 23)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "GND (5)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label3, "GROUND at Pin (5)")
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label2.Location = New System.Drawing.Point(328, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 23)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "RI (9)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label2, "not used ""RI"" at Pin (9)")
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label1.Location = New System.Drawing.Point(30, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 23)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "DCD (1)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label1, "not used ""DCD"" at Pin (1)")
        '
        'L_RX
        '
        Me.L_RX.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.L_RX.Location = New System.Drawing.Point(116, 16)
        Me.L_RX.Name = "L_RX"
        Me.L_RX.Size = New System.Drawing.Size(80, 23)
        Me.L_RX.TabIndex = 25
        Me.L_RX.Text = "RX = recive (2)"
        Me.L_RX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_RX, "shows the status of ""RX"" at Pin (2)")
        '
        'L_TX
        '
        Me.L_TX.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.L_TX.Location = New System.Drawing.Point(202, 16)
        Me.L_TX.Name = "L_TX"
        Me.L_TX.Size = New System.Drawing.Size(80, 23)
        Me.L_TX.TabIndex = 22
        Me.L_TX.Text = "TX = send (3)"
        Me.L_TX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_TX, "shows the status of ""TX"" at Pin (3)")
        '
        'L_AV_Ports
        '
        Me.L_AV_Ports.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L_AV_Ports.Location = New System.Drawing.Point(203, 16)
        Me.L_AV_Ports.Name = "L_AV_Ports"
        Me.L_AV_Ports.Size = New System.Drawing.Size(309, 23)
        Me.L_AV_Ports.TabIndex = 9
        Me.L_AV_Ports.Text = "Available COM-Ports"
        Me.L_AV_Ports.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_neg
        '
        Me.L_neg.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.L_neg.Location = New System.Drawing.Point(30, 114)
        Me.L_neg.Name = "L_neg"
        Me.L_neg.Size = New System.Drawing.Size(35, 20)
        Me.L_neg.TabIndex = 20
        Me.L_neg.Text = "green"
        Me.L_neg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_pos
        '
        Me.L_pos.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.L_pos.Location = New System.Drawing.Point(30, 94)
        Me.L_pos.Name = "L_pos"
        Me.L_pos.Size = New System.Drawing.Size(35, 20)
        Me.L_pos.TabIndex = 21
        Me.L_pos.Text = "red"
        Me.L_pos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.L_AV_Ports)
        Me.GroupBox1.Controls.Add(Me.NUD_PortNo)
        Me.GroupBox1.Controls.Add(Me.TB_Baud)
        Me.GroupBox1.Controls.Add(Me.L_PortStatus)
        Me.GroupBox1.Controls.Add(Me.TB_Parity)
        Me.GroupBox1.Controls.Add(Me.TB_DataBits)
        Me.GroupBox1.Controls.Add(Me.TB_StopBits)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(521, 85)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "COM-Port No."
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.L_RX)
        Me.GroupBox2.Controls.Add(Me.L_TX)
        Me.GroupBox2.Controls.Add(Me.B_RTS)
        Me.GroupBox2.Controls.Add(Me.L_pos)
        Me.GroupBox2.Controls.Add(Me.B_DTR)
        Me.GroupBox2.Controls.Add(Me.L_neg)
        Me.GroupBox2.Controls.Add(Me.L_CTS)
        Me.GroupBox2.Controls.Add(Me.L_DSR)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 103)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(521, 155)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PINs"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Location = New System.Drawing.Point(177, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(250, 20)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "+12 Volt, Some USB-RS232 Converter only +8 Volt"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Location = New System.Drawing.Point(176, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(250, 20)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "- 12 Volt, Some USB-RS232 Converter only - 8 Volt"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(71, 94)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "= positive voltage"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(71, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "= negative voltage"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.TB_RX)
        Me.GroupBox4.Controls.Add(Me.TB_TX)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 264)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(521, 264)
        Me.GroupBox4.TabIndex = 25
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Data send and recive terminal "
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'F_COM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(546, 534)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "F_COM"
        Me.Text = "COM-Port-Check     V1.01"
        CType(Me.NUD_PortNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NUD_PortNo As System.Windows.Forms.NumericUpDown
    Friend WithEvents TB_Baud As System.Windows.Forms.TextBox
    Friend WithEvents L_PortStatus As System.Windows.Forms.Label
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents TB_Parity As System.Windows.Forms.TextBox
    Friend WithEvents TB_DataBits As System.Windows.Forms.TextBox
    Friend WithEvents TB_StopBits As System.Windows.Forms.TextBox
    Friend WithEvents B_RTS As System.Windows.Forms.Button
    Friend WithEvents B_DTR As System.Windows.Forms.Button
    Friend WithEvents L_CTS As System.Windows.Forms.Label
    Friend WithEvents L_DSR As System.Windows.Forms.Label
    Friend WithEvents L_AV_Ports As System.Windows.Forms.Label
    Friend WithEvents L_neg As System.Windows.Forms.Label
    Friend WithEvents L_pos As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents L_RX As System.Windows.Forms.Label
    Friend WithEvents L_TX As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_RX As System.Windows.Forms.TextBox
    Friend WithEvents TB_TX As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
