<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Set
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
        Me.B_OK = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TB_Width = New System.Windows.Forms.TextBox
        Me.TB_Height = New System.Windows.Forms.TextBox
        Me.B_Defaults = New System.Windows.Forms.Button
        Me.CB_Maximized = New System.Windows.Forms.CheckBox
        Me.L_AvComPorts = New System.Windows.Forms.Label
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.TB_ComNr = New System.Windows.Forms.TextBox
        Me.TB_ChannelAct = New System.Windows.Forms.TextBox
        Me.TB_pass = New System.Windows.Forms.TextBox
        Me.NUD_UncCha = New System.Windows.Forms.NumericUpDown
        Me.CB_AG = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.NUD_NrOfHeads = New System.Windows.Forms.NumericUpDown
        Me.CB_BT2 = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CB_ENC = New System.Windows.Forms.CheckBox
        Me.TB_ScaleVolume = New System.Windows.Forms.TextBox
        Me.TB_ScalePressure = New System.Windows.Forms.TextBox
        Me.TB_SmoothDepth = New System.Windows.Forms.TextBox
        Me.L_ComNr = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.NUD_LimitOfLow = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.TB_WriteInterval = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TB_Integer2 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GB_5 = New System.Windows.Forms.GroupBox
        Me.L_user = New System.Windows.Forms.Label
        Me.GB_3 = New System.Windows.Forms.GroupBox
        Me.NUD_PreCor = New System.Windows.Forms.NumericUpDown
        Me.L_PreCor = New System.Windows.Forms.Label
        Me.L_ShowUncCha = New System.Windows.Forms.Label
        Me.NUD_VolCor = New System.Windows.Forms.NumericUpDown
        Me.L_VolCor = New System.Windows.Forms.Label
        Me.CB_Culture = New System.Windows.Forms.ComboBox
        Me.L_Culture = New System.Windows.Forms.Label
        Me.L_CultureName = New System.Windows.Forms.Label
        CType(Me.NUD_UncCha, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_NrOfHeads, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_LimitOfLow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_5.SuspendLayout()
        Me.GB_3.SuspendLayout()
        CType(Me.NUD_PreCor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_VolCor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'B_OK
        '
        Me.B_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B_OK.Location = New System.Drawing.Point(282, 217)
        Me.B_OK.Name = "B_OK"
        Me.B_OK.Size = New System.Drawing.Size(100, 23)
        Me.B_OK.TabIndex = 191
        Me.B_OK.Text = "OK"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Main-window size :"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Number of heads :"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Smoothing depth :"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Scale pressure : [kPa]"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Scale volume : [liter]"
        '
        'TB_Width
        '
        Me.TB_Width.Location = New System.Drawing.Point(142, 6)
        Me.TB_Width.Name = "TB_Width"
        Me.TB_Width.Size = New System.Drawing.Size(36, 20)
        Me.TB_Width.TabIndex = 110
        Me.TB_Width.Text = "1024"
        Me.TB_Width.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_Height
        '
        Me.TB_Height.Location = New System.Drawing.Point(184, 6)
        Me.TB_Height.Name = "TB_Height"
        Me.TB_Height.Size = New System.Drawing.Size(36, 20)
        Me.TB_Height.TabIndex = 111
        Me.TB_Height.Text = "768"
        Me.TB_Height.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'B_Defaults
        '
        Me.B_Defaults.Location = New System.Drawing.Point(307, 4)
        Me.B_Defaults.Name = "B_Defaults"
        Me.B_Defaults.Size = New System.Drawing.Size(75, 23)
        Me.B_Defaults.TabIndex = 113
        Me.B_Defaults.Text = "defaults"
        Me.B_Defaults.UseVisualStyleBackColor = True
        '
        'CB_Maximized
        '
        Me.CB_Maximized.AutoSize = True
        Me.CB_Maximized.Location = New System.Drawing.Point(226, 8)
        Me.CB_Maximized.Name = "CB_Maximized"
        Me.CB_Maximized.Size = New System.Drawing.Size(75, 17)
        Me.CB_Maximized.TabIndex = 112
        Me.CB_Maximized.Text = "Maximized"
        Me.CB_Maximized.UseVisualStyleBackColor = True
        '
        'L_AvComPorts
        '
        Me.L_AvComPorts.AutoSize = True
        Me.L_AvComPorts.Location = New System.Drawing.Point(188, 81)
        Me.L_AvComPorts.Name = "L_AvComPorts"
        Me.L_AvComPorts.Size = New System.Drawing.Size(97, 13)
        Me.L_AvComPorts.TabIndex = 141
        Me.L_AvComPorts.Text = "available ComPorts"
        Me.C1SuperTooltip1.SetToolTip(Me.L_AvComPorts, "these ports are available on this computer")
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'TB_ComNr
        '
        Me.TB_ComNr.Location = New System.Drawing.Point(142, 78)
        Me.TB_ComNr.Name = "TB_ComNr"
        Me.TB_ComNr.Size = New System.Drawing.Size(36, 20)
        Me.TB_ComNr.TabIndex = 140
        Me.TB_ComNr.Text = "1"
        Me.TB_ComNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C1SuperTooltip1.SetToolTip(Me.TB_ComNr, "Port 0 = Simmulation")
        '
        'TB_ChannelAct
        '
        Me.TB_ChannelAct.Location = New System.Drawing.Point(142, 13)
        Me.TB_ChannelAct.Name = "TB_ChannelAct"
        Me.TB_ChannelAct.Size = New System.Drawing.Size(89, 20)
        Me.TB_ChannelAct.TabIndex = 510
        Me.TB_ChannelAct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C1SuperTooltip1.SetToolTip(Me.TB_ChannelAct, "A   0123456789")
        '
        'TB_pass
        '
        Me.TB_pass.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_pass.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TB_pass.Location = New System.Drawing.Point(221, 219)
        Me.TB_pass.MaxLength = 181
        Me.TB_pass.Name = "TB_pass"
        Me.TB_pass.Size = New System.Drawing.Size(60, 20)
        Me.TB_pass.TabIndex = 181
        Me.C1SuperTooltip1.SetToolTip(Me.TB_pass, "If you want modify the ""standard manager"" entries, you need to key in password")
        Me.TB_pass.Visible = False
        '
        'NUD_UncCha
        '
        Me.NUD_UncCha.Location = New System.Drawing.Point(136, 59)
        Me.NUD_UncCha.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUD_UncCha.Name = "NUD_UncCha"
        Me.NUD_UncCha.Size = New System.Drawing.Size(51, 20)
        Me.NUD_UncCha.TabIndex = 320
        Me.NUD_UncCha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.C1SuperTooltip1.SetToolTip(Me.NUD_UncCha, "Shows a additional white graf without volume correction for this channel (1-12)<b" & _
                "r>Only as long as the software is running - will not save!<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'CB_AG
        '
        Me.CB_AG.AutoSize = True
        Me.CB_AG.Checked = True
        Me.CB_AG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_AG.Location = New System.Drawing.Point(6, 108)
        Me.CB_AG.Name = "CB_AG"
        Me.CB_AG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_AG.Size = New System.Drawing.Size(305, 17)
        Me.CB_AG.TabIndex = 340
        Me.CB_AG.Text = "use 'average' of last 6 pressure measurings to draw the graf"
        Me.C1SuperTooltip1.SetToolTip(Me.CB_AG, "unchecked = only the last measuring.<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "May be you will find s" & _
                "ome peeks in the graf<b></b>")
        Me.CB_AG.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(200, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 121
        Me.Label7.Text = "(1-12)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(184, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 13)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "(15)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(184, 105)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 151
        Me.Label9.Text = "(1-30)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(184, 129)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 161
        Me.Label10.Text = "(1-120)"
        '
        'NUD_NrOfHeads
        '
        Me.NUD_NrOfHeads.Location = New System.Drawing.Point(142, 30)
        Me.NUD_NrOfHeads.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NUD_NrOfHeads.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_NrOfHeads.Name = "NUD_NrOfHeads"
        Me.NUD_NrOfHeads.Size = New System.Drawing.Size(51, 20)
        Me.NUD_NrOfHeads.TabIndex = 120
        Me.NUD_NrOfHeads.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_NrOfHeads.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'CB_BT2
        '
        Me.CB_BT2.Location = New System.Drawing.Point(15, 222)
        Me.CB_BT2.Name = "CB_BT2"
        Me.CB_BT2.Size = New System.Drawing.Size(200, 17)
        Me.CB_BT2.TabIndex = 190
        Me.CB_BT2.Text = "Run as BT2 with BMC-AD-Board"
        Me.CB_BT2.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CB_ENC
        '
        Me.CB_ENC.AutoSize = True
        Me.CB_ENC.Location = New System.Drawing.Point(15, 199)
        Me.CB_ENC.Name = "CB_ENC"
        Me.CB_ENC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_ENC.Size = New System.Drawing.Size(125, 17)
        Me.CB_ENC.TabIndex = 180
        Me.CB_ENC.Text = "Save data encrypted"
        Me.CB_ENC.UseVisualStyleBackColor = True
        '
        'TB_ScaleVolume
        '
        Me.TB_ScaleVolume.Location = New System.Drawing.Point(142, 126)
        Me.TB_ScaleVolume.Name = "TB_ScaleVolume"
        Me.TB_ScaleVolume.Size = New System.Drawing.Size(36, 20)
        Me.TB_ScaleVolume.TabIndex = 160
        Me.TB_ScaleVolume.Text = "80"
        Me.TB_ScaleVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_ScalePressure
        '
        Me.TB_ScalePressure.Location = New System.Drawing.Point(142, 102)
        Me.TB_ScalePressure.Name = "TB_ScalePressure"
        Me.TB_ScalePressure.Size = New System.Drawing.Size(36, 20)
        Me.TB_ScalePressure.TabIndex = 150
        Me.TB_ScalePressure.Text = "3"
        Me.TB_ScalePressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TB_SmoothDepth
        '
        Me.TB_SmoothDepth.Location = New System.Drawing.Point(142, 54)
        Me.TB_SmoothDepth.Name = "TB_SmoothDepth"
        Me.TB_SmoothDepth.Size = New System.Drawing.Size(36, 20)
        Me.TB_SmoothDepth.TabIndex = 130
        Me.TB_SmoothDepth.Text = "15"
        Me.TB_SmoothDepth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_ComNr
        '
        Me.L_ComNr.Location = New System.Drawing.Point(12, 81)
        Me.L_ComNr.Name = "L_ComNr"
        Me.L_ComNr.Size = New System.Drawing.Size(124, 13)
        Me.L_ComNr.TabIndex = 4
        Me.L_ComNr.Text = "COM-Port No. :"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 153)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(124, 13)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Limit Test-End : [kPa]"
        '
        'NUD_LimitOfLow
        '
        Me.NUD_LimitOfLow.DecimalPlaces = 2
        Me.NUD_LimitOfLow.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NUD_LimitOfLow.Location = New System.Drawing.Point(142, 150)
        Me.NUD_LimitOfLow.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_LimitOfLow.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUD_LimitOfLow.Name = "NUD_LimitOfLow"
        Me.NUD_LimitOfLow.Size = New System.Drawing.Size(51, 20)
        Me.NUD_LimitOfLow.TabIndex = 170
        Me.NUD_LimitOfLow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_LimitOfLow.Value = New Decimal(New Integer() {35, 0, 0, 131072})
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 13)
        Me.Label4.TabIndex = 511
        Me.Label4.Text = "Trace channels active:"
        '
        'TB_WriteInterval
        '
        Me.TB_WriteInterval.Location = New System.Drawing.Point(142, 37)
        Me.TB_WriteInterval.Name = "TB_WriteInterval"
        Me.TB_WriteInterval.Size = New System.Drawing.Size(35, 20)
        Me.TB_WriteInterval.TabIndex = 520
        Me.TB_WriteInterval.Text = "1"
        Me.TB_WriteInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 40)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(132, 13)
        Me.Label13.TabIndex = 521
        Me.Label13.Text = "Trace write interval [Min]:"
        '
        'TB_Integer2
        '
        Me.TB_Integer2.Location = New System.Drawing.Point(142, 61)
        Me.TB_Integer2.Name = "TB_Integer2"
        Me.TB_Integer2.Size = New System.Drawing.Size(35, 20)
        Me.TB_Integer2.TabIndex = 530
        Me.TB_Integer2.Text = "10"
        Me.TB_Integer2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(132, 13)
        Me.Label14.TabIndex = 531
        Me.Label14.Text = "Integer 2:"
        '
        'GB_5
        '
        Me.GB_5.Controls.Add(Me.Label4)
        Me.GB_5.Controls.Add(Me.TB_Integer2)
        Me.GB_5.Controls.Add(Me.TB_ChannelAct)
        Me.GB_5.Controls.Add(Me.Label14)
        Me.GB_5.Controls.Add(Me.Label13)
        Me.GB_5.Controls.Add(Me.TB_WriteInterval)
        Me.GB_5.Enabled = False
        Me.GB_5.Location = New System.Drawing.Point(7, 385)
        Me.GB_5.Name = "GB_5"
        Me.GB_5.Size = New System.Drawing.Size(252, 89)
        Me.GB_5.TabIndex = 500
        Me.GB_5.TabStop = False
        '
        'L_user
        '
        Me.L_user.AutoSize = True
        Me.L_user.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_user.Location = New System.Drawing.Point(305, 153)
        Me.L_user.Name = "L_user"
        Me.L_user.Size = New System.Drawing.Size(0, 12)
        Me.L_user.TabIndex = 99
        '
        'GB_3
        '
        Me.GB_3.Controls.Add(Me.NUD_PreCor)
        Me.GB_3.Controls.Add(Me.L_PreCor)
        Me.GB_3.Controls.Add(Me.CB_AG)
        Me.GB_3.Controls.Add(Me.L_ShowUncCha)
        Me.GB_3.Controls.Add(Me.NUD_UncCha)
        Me.GB_3.Controls.Add(Me.NUD_VolCor)
        Me.GB_3.Controls.Add(Me.L_VolCor)
        Me.GB_3.Enabled = False
        Me.GB_3.Location = New System.Drawing.Point(7, 248)
        Me.GB_3.Name = "GB_3"
        Me.GB_3.Size = New System.Drawing.Size(380, 131)
        Me.GB_3.TabIndex = 300
        Me.GB_3.TabStop = False
        '
        'NUD_PreCor
        '
        Me.NUD_PreCor.DecimalPlaces = 1
        Me.NUD_PreCor.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_PreCor.Location = New System.Drawing.Point(136, 13)
        Me.NUD_PreCor.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_PreCor.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD_PreCor.Name = "NUD_PreCor"
        Me.NUD_PreCor.Size = New System.Drawing.Size(51, 20)
        Me.NUD_PreCor.TabIndex = 341
        Me.NUD_PreCor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_PreCor
        '
        Me.L_PreCor.Location = New System.Drawing.Point(6, 16)
        Me.L_PreCor.Name = "L_PreCor"
        Me.L_PreCor.Size = New System.Drawing.Size(124, 13)
        Me.L_PreCor.TabIndex = 342
        Me.L_PreCor.Text = "Pressure Correct : [ %]"
        '
        'L_ShowUncCha
        '
        Me.L_ShowUncCha.AutoSize = True
        Me.L_ShowUncCha.Location = New System.Drawing.Point(6, 62)
        Me.L_ShowUncCha.Name = "L_ShowUncCha"
        Me.L_ShowUncCha.Size = New System.Drawing.Size(126, 13)
        Me.L_ShowUncCha.TabIndex = 321
        Me.L_ShowUncCha.Text = "Show uncorrect channel:"
        '
        'NUD_VolCor
        '
        Me.NUD_VolCor.DecimalPlaces = 1
        Me.NUD_VolCor.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_VolCor.Location = New System.Drawing.Point(136, 36)
        Me.NUD_VolCor.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_VolCor.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NUD_VolCor.Name = "NUD_VolCor"
        Me.NUD_VolCor.Size = New System.Drawing.Size(51, 20)
        Me.NUD_VolCor.TabIndex = 310
        Me.NUD_VolCor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_VolCor
        '
        Me.L_VolCor.Location = New System.Drawing.Point(6, 39)
        Me.L_VolCor.Name = "L_VolCor"
        Me.L_VolCor.Size = New System.Drawing.Size(124, 13)
        Me.L_VolCor.TabIndex = 311
        Me.L_VolCor.Text = "Volume Correct : [ %]"
        '
        'CB_Culture
        '
        Me.CB_Culture.FormattingEnabled = True
        Me.CB_Culture.Items.AddRange(New Object() {"No setting", "German", "Malaysian", "Indian", "English (US)"})
        Me.CB_Culture.Location = New System.Drawing.Point(142, 172)
        Me.CB_Culture.Name = "CB_Culture"
        Me.CB_Culture.Size = New System.Drawing.Size(121, 21)
        Me.CB_Culture.TabIndex = 343
        Me.CB_Culture.Visible = False
        '
        'L_Culture
        '
        Me.L_Culture.AutoSize = True
        Me.L_Culture.Location = New System.Drawing.Point(12, 176)
        Me.L_Culture.Name = "L_Culture"
        Me.L_Culture.Size = New System.Drawing.Size(60, 13)
        Me.L_Culture.TabIndex = 344
        Me.L_Culture.Text = "Culture set:"
        Me.L_Culture.Visible = False
        '
        'L_CultureName
        '
        Me.L_CultureName.AutoSize = True
        Me.L_CultureName.Location = New System.Drawing.Point(269, 176)
        Me.L_CultureName.Name = "L_CultureName"
        Me.L_CultureName.Size = New System.Drawing.Size(60, 13)
        Me.L_CultureName.TabIndex = 501
        Me.L_CultureName.Text = "Culture set:"
        Me.L_CultureName.Visible = False
        '
        'F_Set
        '
        Me.AcceptButton = Me.B_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 479)
        Me.Controls.Add(Me.L_CultureName)
        Me.Controls.Add(Me.CB_Culture)
        Me.Controls.Add(Me.L_Culture)
        Me.Controls.Add(Me.GB_3)
        Me.Controls.Add(Me.L_user)
        Me.Controls.Add(Me.TB_pass)
        Me.Controls.Add(Me.GB_5)
        Me.Controls.Add(Me.NUD_LimitOfLow)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.CB_BT2)
        Me.Controls.Add(Me.CB_ENC)
        Me.Controls.Add(Me.NUD_NrOfHeads)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.L_AvComPorts)
        Me.Controls.Add(Me.CB_Maximized)
        Me.Controls.Add(Me.TB_ScaleVolume)
        Me.Controls.Add(Me.TB_ScalePressure)
        Me.Controls.Add(Me.TB_ComNr)
        Me.Controls.Add(Me.TB_SmoothDepth)
        Me.Controls.Add(Me.B_Defaults)
        Me.Controls.Add(Me.B_OK)
        Me.Controls.Add(Me.TB_Height)
        Me.Controls.Add(Me.TB_Width)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.L_ComNr)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_Set"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "BT3 Settings"
        CType(Me.NUD_UncCha, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_NrOfHeads, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_LimitOfLow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_5.ResumeLayout(False)
        Me.GB_5.PerformLayout()
        Me.GB_3.ResumeLayout(False)
        Me.GB_3.PerformLayout()
        CType(Me.NUD_PreCor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_VolCor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents B_OK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents L_ComNr As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TB_Width As System.Windows.Forms.TextBox
    Friend WithEvents TB_Height As System.Windows.Forms.TextBox
    Friend WithEvents B_Defaults As System.Windows.Forms.Button
    Friend WithEvents TB_SmoothDepth As System.Windows.Forms.TextBox
    Friend WithEvents TB_ComNr As System.Windows.Forms.TextBox
    Friend WithEvents TB_ScalePressure As System.Windows.Forms.TextBox
    Friend WithEvents TB_ScaleVolume As System.Windows.Forms.TextBox
    Friend WithEvents CB_Maximized As System.Windows.Forms.CheckBox
    Friend WithEvents L_AvComPorts As System.Windows.Forms.Label
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NUD_NrOfHeads As System.Windows.Forms.NumericUpDown
    Friend WithEvents CB_ENC As System.Windows.Forms.CheckBox
    Friend WithEvents CB_BT2 As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NUD_LimitOfLow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TB_ChannelAct As System.Windows.Forms.TextBox
    Friend WithEvents TB_WriteInterval As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TB_Integer2 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GB_5 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_pass As System.Windows.Forms.TextBox
    Friend WithEvents L_user As System.Windows.Forms.Label
    Friend WithEvents GB_3 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_AG As System.Windows.Forms.CheckBox
    Friend WithEvents L_ShowUncCha As System.Windows.Forms.Label
    Friend WithEvents NUD_UncCha As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_VolCor As System.Windows.Forms.NumericUpDown
    Friend WithEvents L_VolCor As System.Windows.Forms.Label
    Friend WithEvents NUD_PreCor As System.Windows.Forms.NumericUpDown
    Friend WithEvents L_PreCor As System.Windows.Forms.Label
    Friend WithEvents L_Culture As System.Windows.Forms.Label
    Friend WithEvents CB_Culture As System.Windows.Forms.ComboBox
    Friend WithEvents L_CultureName As System.Windows.Forms.Label
End Class
