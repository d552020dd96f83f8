<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_AD_Conv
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_AD_Conv))
        Me.CB_OpenEveryLoop = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CB_CloseEveryLoop = New System.Windows.Forms.CheckBox()
        Me.L_CounterReadings = New System.Windows.Forms.Label()
        Me.B_CloseReopen = New System.Windows.Forms.Button()
        Me.NUD_AutoReOpen = New System.Windows.Forms.NumericUpDown()
        Me.B_zero = New System.Windows.Forms.Button()
        Me.L_A15 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NUD_range = New System.Windows.Forms.NumericUpDown()
        Me.L_TimeToNextLoopAv = New System.Windows.Forms.Label()
        Me.L_TimeForConvertAv = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.L_TimeToNextLoop = New System.Windows.Forms.Label()
        Me.L_TimeForConvert = New System.Windows.Forms.Label()
        Me.TB_WaitingTime = New System.Windows.Forms.TextBox()
        Me.TB_Devicename = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.L_Assemblyname = New System.Windows.Forms.Label()
        Me.L_Speicherort = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.L_RunningSince = New System.Windows.Forms.Label()
        Me.L_StartedAt = New System.Windows.Forms.Label()
        Me.L_CounterLoop = New System.Windows.Forms.Label()
        Me.L_Val15 = New System.Windows.Forms.Label()
        Me.TB_ChartVoltageMax = New System.Windows.Forms.TextBox()
        Me.TB_ChartVoltageMin = New System.Windows.Forms.TextBox()
        Me.TB_ChartTime = New System.Windows.Forms.TextBox()
        Me.CB_Chart00 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart01 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart02 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart03 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart04 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart05 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart06 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart07 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart08 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart09 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart10 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart11 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart12 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart13 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart14 = New System.Windows.Forms.CheckBox()
        Me.CB_Chart15 = New System.Windows.Forms.CheckBox()
        Me.CB_ChartAll = New System.Windows.Forms.CheckBox()
        Me.CB_AutoScale = New System.Windows.Forms.CheckBox()
        Me.L_LCH02 = New System.Windows.Forms.Label()
        Me.L_LCH00 = New System.Windows.Forms.Label()
        Me.L_LCH01 = New System.Windows.Forms.Label()
        Me.L_LWa01 = New System.Windows.Forms.Label()
        Me.CB_Dot = New System.Windows.Forms.CheckBox()
        Me.NUD_ThicknessGraf = New System.Windows.Forms.NumericUpDown()
        Me.B_10V = New System.Windows.Forms.Button()
        Me.B_Reset = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LB_Event = New System.Windows.Forms.ListBox()
        Me.L_NumberOfReadErrors = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.L_A13 = New System.Windows.Forms.Label()
        Me.L_A14 = New System.Windows.Forms.Label()
        Me.L_A00 = New System.Windows.Forms.Label()
        Me.L_A09 = New System.Windows.Forms.Label()
        Me.L_A10 = New System.Windows.Forms.Label()
        Me.L_A11 = New System.Windows.Forms.Label()
        Me.L_A12 = New System.Windows.Forms.Label()
        Me.L_A05 = New System.Windows.Forms.Label()
        Me.L_A06 = New System.Windows.Forms.Label()
        Me.L_A07 = New System.Windows.Forms.Label()
        Me.L_A08 = New System.Windows.Forms.Label()
        Me.L_A01 = New System.Windows.Forms.Label()
        Me.L_A02 = New System.Windows.Forms.Label()
        Me.L_A03 = New System.Windows.Forms.Label()
        Me.L_A04 = New System.Windows.Forms.Label()
        Me.L_Val13 = New System.Windows.Forms.Label()
        Me.L_Val14 = New System.Windows.Forms.Label()
        Me.L_Val00 = New System.Windows.Forms.Label()
        Me.L_Val09 = New System.Windows.Forms.Label()
        Me.L_Val10 = New System.Windows.Forms.Label()
        Me.L_Val11 = New System.Windows.Forms.Label()
        Me.L_Val12 = New System.Windows.Forms.Label()
        Me.L_Val05 = New System.Windows.Forms.Label()
        Me.L_Val06 = New System.Windows.Forms.Label()
        Me.L_Val07 = New System.Windows.Forms.Label()
        Me.L_Val08 = New System.Windows.Forms.Label()
        Me.L_Val01 = New System.Windows.Forms.Label()
        Me.L_Val02 = New System.Windows.Forms.Label()
        Me.L_Val03 = New System.Windows.Forms.Label()
        Me.L_Val04 = New System.Windows.Forms.Label()
        Me.L_LCH13 = New System.Windows.Forms.Label()
        Me.L_LCH14 = New System.Windows.Forms.Label()
        Me.L_LCH15 = New System.Windows.Forms.Label()
        Me.L_LCH09 = New System.Windows.Forms.Label()
        Me.L_LCH10 = New System.Windows.Forms.Label()
        Me.L_LCH11 = New System.Windows.Forms.Label()
        Me.L_LCH12 = New System.Windows.Forms.Label()
        Me.L_LCH05 = New System.Windows.Forms.Label()
        Me.L_LCH06 = New System.Windows.Forms.Label()
        Me.L_LCH07 = New System.Windows.Forms.Label()
        Me.L_LCH08 = New System.Windows.Forms.Label()
        Me.L_LCH03 = New System.Windows.Forms.Label()
        Me.L_LCH04 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.C1Chart1 = New C1.Win.C1Chart.C1Chart()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.C1Sparkline1 = New C1.Win.Sparkline.C1Sparkline()
        Me.L_LWa14 = New System.Windows.Forms.Label()
        Me.L_LWa15 = New System.Windows.Forms.Label()
        Me.L_LWa16 = New System.Windows.Forms.Label()
        Me.L_LWa11 = New System.Windows.Forms.Label()
        Me.L_LWa12 = New System.Windows.Forms.Label()
        Me.L_LWa13 = New System.Windows.Forms.Label()
        Me.L_LWa06 = New System.Windows.Forms.Label()
        Me.L_LWa07 = New System.Windows.Forms.Label()
        Me.L_LWa08 = New System.Windows.Forms.Label()
        Me.L_LWa09 = New System.Windows.Forms.Label()
        Me.L_LWa03 = New System.Windows.Forms.Label()
        Me.L_LWa02 = New System.Windows.Forms.Label()
        Me.L_LWa04 = New System.Windows.Forms.Label()
        Me.L_LWa05 = New System.Windows.Forms.Label()
        Me.L_LWa10 = New System.Windows.Forms.Label()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        CType(Me.NUD_AutoReOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_range, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_ThicknessGraf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'CB_OpenEveryLoop
        '
        Me.CB_OpenEveryLoop.AutoSize = True
        Me.CB_OpenEveryLoop.Location = New System.Drawing.Point(498, 146)
        Me.CB_OpenEveryLoop.Name = "CB_OpenEveryLoop"
        Me.CB_OpenEveryLoop.Size = New System.Drawing.Size(108, 17)
        Me.CB_OpenEveryLoop.TabIndex = 200
        Me.CB_OpenEveryLoop.Text = "Open every Loop"
        Me.ToolTip1.SetToolTip(Me.CB_OpenEveryLoop, "Open befor every sequence of reading all 16 channels")
        Me.CB_OpenEveryLoop.UseVisualStyleBackColor = True
        '
        'CB_CloseEveryLoop
        '
        Me.CB_CloseEveryLoop.AutoSize = True
        Me.CB_CloseEveryLoop.Location = New System.Drawing.Point(498, 166)
        Me.CB_CloseEveryLoop.Name = "CB_CloseEveryLoop"
        Me.CB_CloseEveryLoop.Size = New System.Drawing.Size(108, 17)
        Me.CB_CloseEveryLoop.TabIndex = 201
        Me.CB_CloseEveryLoop.Text = "Close every Loop"
        Me.ToolTip1.SetToolTip(Me.CB_CloseEveryLoop, "Close befor every sequence of reading all 16 channels")
        Me.CB_CloseEveryLoop.UseVisualStyleBackColor = True
        '
        'L_CounterReadings
        '
        Me.L_CounterReadings.AutoSize = True
        Me.L_CounterReadings.Location = New System.Drawing.Point(611, 326)
        Me.L_CounterReadings.Name = "L_CounterReadings"
        Me.L_CounterReadings.Size = New System.Drawing.Size(101, 13)
        Me.L_CounterReadings.TabIndex = 199
        Me.L_CounterReadings.Text = "L_CounterReadings"
        Me.ToolTip1.SetToolTip(Me.L_CounterReadings, "Total of AD-Readings")
        '
        'B_CloseReopen
        '
        Me.B_CloseReopen.Location = New System.Drawing.Point(353, 80)
        Me.B_CloseReopen.Name = "B_CloseReopen"
        Me.B_CloseReopen.Size = New System.Drawing.Size(87, 22)
        Me.B_CloseReopen.TabIndex = 197
        Me.B_CloseReopen.Text = "Close/ReOpen"
        Me.ToolTip1.SetToolTip(Me.B_CloseReopen, "Close and (Re)Open the connection to AD-Converter")
        Me.B_CloseReopen.UseVisualStyleBackColor = True
        '
        'NUD_AutoReOpen
        '
        Me.NUD_AutoReOpen.Location = New System.Drawing.Point(447, 81)
        Me.NUD_AutoReOpen.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD_AutoReOpen.Name = "NUD_AutoReOpen"
        Me.NUD_AutoReOpen.Size = New System.Drawing.Size(42, 20)
        Me.NUD_AutoReOpen.TabIndex = 196
        Me.NUD_AutoReOpen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NUD_AutoReOpen, "Automatic Close/ReOpen the Connection" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to AD-Converter after number of Read-Errors." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = off")
        Me.NUD_AutoReOpen.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'B_zero
        '
        Me.B_zero.Location = New System.Drawing.Point(198, 80)
        Me.B_zero.Name = "B_zero"
        Me.B_zero.Size = New System.Drawing.Size(60, 22)
        Me.B_zero.TabIndex = 192
        Me.B_zero.Text = "zero"
        Me.ToolTip1.SetToolTip(Me.B_zero, "Set the difference (Max - Min) reading to zero")
        Me.B_zero.UseVisualStyleBackColor = True
        '
        'L_A15
        '
        Me.L_A15.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A15.Location = New System.Drawing.Point(198, 341)
        Me.L_A15.Name = "L_A15"
        Me.L_A15.Size = New System.Drawing.Size(64, 13)
        Me.L_A15.TabIndex = 189
        Me.L_A15.Text = "-.-----"
        Me.L_A15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.L_A15, "Click to toogle betwen 3 and 5 decimalpoints")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(45, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 175
        Me.Label5.Text = "Range   (0-3):"
        Me.ToolTip1.SetToolTip(Me.Label5, "0 = 1.024 [Volt]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = 2.048 [Volt]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = 5.120 [Volt]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 = 10.24 [Volt]")
        '
        'NUD_range
        '
        Me.NUD_range.Location = New System.Drawing.Point(123, 81)
        Me.NUD_range.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NUD_range.Name = "NUD_range"
        Me.NUD_range.Size = New System.Drawing.Size(61, 20)
        Me.NUD_range.TabIndex = 174
        Me.NUD_range.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.NUD_range, "Measuring Range:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 = 1.024 [Volt]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = 2.048 [Volt]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = 5.120 [Volt]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 = 10.24 " & _
        "[Volt]")
        Me.NUD_range.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'L_TimeToNextLoopAv
        '
        Me.L_TimeToNextLoopAv.Location = New System.Drawing.Point(11, 59)
        Me.L_TimeToNextLoopAv.Name = "L_TimeToNextLoopAv"
        Me.L_TimeToNextLoopAv.Size = New System.Drawing.Size(45, 13)
        Me.L_TimeToNextLoopAv.TabIndex = 173
        Me.L_TimeToNextLoopAv.Text = "---"
        Me.L_TimeToNextLoopAv.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.L_TimeToNextLoopAv, "Time to next Loops   (Average of last 20 calls)  [mSek]")
        '
        'L_TimeForConvertAv
        '
        Me.L_TimeForConvertAv.Location = New System.Drawing.Point(11, 74)
        Me.L_TimeForConvertAv.Name = "L_TimeForConvertAv"
        Me.L_TimeForConvertAv.Size = New System.Drawing.Size(45, 13)
        Me.L_TimeForConvertAv.TabIndex = 172
        Me.L_TimeForConvertAv.Text = "---"
        Me.L_TimeForConvertAv.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.L_TimeForConvertAv, "Time for AD-Conversation of all 16 channels   (Average of last 20 calls)   [mSec]")
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 171
        Me.Label1.Text = "[Milli-Seconds]"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.Label1, "The unit of Values is [mSek]")
        '
        'L_TimeToNextLoop
        '
        Me.L_TimeToNextLoop.Location = New System.Drawing.Point(56, 59)
        Me.L_TimeToNextLoop.Name = "L_TimeToNextLoop"
        Me.L_TimeToNextLoop.Size = New System.Drawing.Size(45, 13)
        Me.L_TimeToNextLoop.TabIndex = 170
        Me.L_TimeToNextLoop.Text = "---"
        Me.L_TimeToNextLoop.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.L_TimeToNextLoop, "Time to next Loop   [mSec]")
        '
        'L_TimeForConvert
        '
        Me.L_TimeForConvert.Location = New System.Drawing.Point(56, 74)
        Me.L_TimeForConvert.Name = "L_TimeForConvert"
        Me.L_TimeForConvert.Size = New System.Drawing.Size(45, 13)
        Me.L_TimeForConvert.TabIndex = 169
        Me.L_TimeForConvert.Text = "---"
        Me.L_TimeForConvert.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.L_TimeForConvert, "Time for AD-Conversation of all 16 channels   [mSec]")
        '
        'TB_WaitingTime
        '
        Me.TB_WaitingTime.Location = New System.Drawing.Point(6, 34)
        Me.TB_WaitingTime.Name = "TB_WaitingTime"
        Me.TB_WaitingTime.Size = New System.Drawing.Size(94, 20)
        Me.TB_WaitingTime.TabIndex = 168
        Me.TB_WaitingTime.Text = "100"
        Me.TB_WaitingTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB_WaitingTime, "Waiting time to next call of the reading   [mSec]")
        '
        'TB_Devicename
        '
        Me.TB_Devicename.Location = New System.Drawing.Point(268, 81)
        Me.TB_Devicename.Name = "TB_Devicename"
        Me.TB_Devicename.Size = New System.Drawing.Size(80, 20)
        Me.TB_Devicename.TabIndex = 124
        Me.TB_Devicename.Text = "pcibase"
        Me.ToolTip1.SetToolTip(Me.TB_Devicename, "Name of AD-Converter (pcibase)")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(501, 80)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 22)
        Me.Button1.TabIndex = 167
        Me.Button1.Text = "Start / Stop"
        Me.ToolTip1.SetToolTip(Me.Button1, "Start / Stop the timer for repeat the reading of 16 channels")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'L_Assemblyname
        '
        Me.L_Assemblyname.AutoSize = True
        Me.L_Assemblyname.Location = New System.Drawing.Point(14, 52)
        Me.L_Assemblyname.Name = "L_Assemblyname"
        Me.L_Assemblyname.Size = New System.Drawing.Size(89, 13)
        Me.L_Assemblyname.TabIndex = 166
        Me.L_Assemblyname.Text = "L_Assemblyname"
        Me.ToolTip1.SetToolTip(Me.L_Assemblyname, "Assemblyname")
        '
        'L_Speicherort
        '
        Me.L_Speicherort.AutoSize = True
        Me.L_Speicherort.Location = New System.Drawing.Point(14, 37)
        Me.L_Speicherort.Name = "L_Speicherort"
        Me.L_Speicherort.Size = New System.Drawing.Size(73, 13)
        Me.L_Speicherort.TabIndex = 165
        Me.L_Speicherort.Text = "L_Speicherort"
        Me.ToolTip1.SetToolTip(Me.L_Speicherort, "path of installation   (click to open explorer at this path)")
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(729, 26)
        Me.Label8.TabIndex = 164
        Me.Label8.Text = "Analog-In 4 PCI-Base AD-Converter Test   (Uninterrupted Reading)"
        Me.ToolTip1.SetToolTip(Me.Label8, "From BMCM")
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(493, 206)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(241, 58)
        Me.Label7.TabIndex = 163
        Me.Label7.Text = "Sample Instruments GmbH, Germany" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please let it running"
        Me.ToolTip1.SetToolTip(Me.Label7, "Author: Alex Sample, Aug. 2021 .........")
        '
        'L_RunningSince
        '
        Me.L_RunningSince.AutoSize = True
        Me.L_RunningSince.Location = New System.Drawing.Point(611, 281)
        Me.L_RunningSince.Name = "L_RunningSince"
        Me.L_RunningSince.Size = New System.Drawing.Size(86, 13)
        Me.L_RunningSince.TabIndex = 162
        Me.L_RunningSince.Text = "L_RunningSince"
        Me.ToolTip1.SetToolTip(Me.L_RunningSince, "Days - hh:mm:ss")
        '
        'L_StartedAt
        '
        Me.L_StartedAt.AutoSize = True
        Me.L_StartedAt.Location = New System.Drawing.Point(611, 266)
        Me.L_StartedAt.Name = "L_StartedAt"
        Me.L_StartedAt.Size = New System.Drawing.Size(63, 13)
        Me.L_StartedAt.TabIndex = 161
        Me.L_StartedAt.Text = "L_StartedAt"
        Me.ToolTip1.SetToolTip(Me.L_StartedAt, "Application started at:")
        '
        'L_CounterLoop
        '
        Me.L_CounterLoop.AutoSize = True
        Me.L_CounterLoop.Location = New System.Drawing.Point(611, 311)
        Me.L_CounterLoop.Name = "L_CounterLoop"
        Me.L_CounterLoop.Size = New System.Drawing.Size(85, 13)
        Me.L_CounterLoop.TabIndex = 160
        Me.L_CounterLoop.Text = "L_CounterLoops"
        Me.ToolTip1.SetToolTip(Me.L_CounterLoop, "1Loop = 16 Readings - 1 for every channel")
        '
        'L_Val15
        '
        Me.L_Val15.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val15.Location = New System.Drawing.Point(137, 341)
        Me.L_Val15.Name = "L_Val15"
        Me.L_Val15.Size = New System.Drawing.Size(50, 13)
        Me.L_Val15.TabIndex = 157
        Me.L_Val15.Text = "-.---"
        Me.L_Val15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.L_Val15, "Click to toogle betwen 3 and 5 decimalpoints")
        '
        'TB_ChartVoltageMax
        '
        Me.TB_ChartVoltageMax.Location = New System.Drawing.Point(6, 42)
        Me.TB_ChartVoltageMax.Name = "TB_ChartVoltageMax"
        Me.TB_ChartVoltageMax.Size = New System.Drawing.Size(40, 20)
        Me.TB_ChartVoltageMax.TabIndex = 203
        Me.TB_ChartVoltageMax.Text = "10"
        Me.TB_ChartVoltageMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB_ChartVoltageMax, "Voltage Skale End for Chart")
        '
        'TB_ChartVoltageMin
        '
        Me.TB_ChartVoltageMin.Location = New System.Drawing.Point(6, 66)
        Me.TB_ChartVoltageMin.Name = "TB_ChartVoltageMin"
        Me.TB_ChartVoltageMin.Size = New System.Drawing.Size(40, 20)
        Me.TB_ChartVoltageMin.TabIndex = 204
        Me.TB_ChartVoltageMin.Text = "-0.02"
        Me.TB_ChartVoltageMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB_ChartVoltageMin, "Voltage Skale Start for Chart")
        '
        'TB_ChartTime
        '
        Me.TB_ChartTime.Location = New System.Drawing.Point(61, 66)
        Me.TB_ChartTime.Name = "TB_ChartTime"
        Me.TB_ChartTime.Size = New System.Drawing.Size(40, 20)
        Me.TB_ChartTime.TabIndex = 207
        Me.TB_ChartTime.Text = "20"
        Me.TB_ChartTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB_ChartTime, "Time Skale for Chart")
        '
        'CB_Chart00
        '
        Me.CB_Chart00.AutoSize = True
        Me.CB_Chart00.Checked = True
        Me.CB_Chart00.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart00.Location = New System.Drawing.Point(12, 116)
        Me.CB_Chart00.Name = "CB_Chart00"
        Me.CB_Chart00.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart00.TabIndex = 208
        Me.ToolTip1.SetToolTip(Me.CB_Chart00, "Shows Graph in the Chart")
        Me.CB_Chart00.UseVisualStyleBackColor = True
        '
        'CB_Chart01
        '
        Me.CB_Chart01.AutoSize = True
        Me.CB_Chart01.Checked = True
        Me.CB_Chart01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart01.Location = New System.Drawing.Point(12, 131)
        Me.CB_Chart01.Name = "CB_Chart01"
        Me.CB_Chart01.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart01.TabIndex = 209
        Me.ToolTip1.SetToolTip(Me.CB_Chart01, "Shows Graph in the Chart")
        Me.CB_Chart01.UseVisualStyleBackColor = True
        '
        'CB_Chart02
        '
        Me.CB_Chart02.AutoSize = True
        Me.CB_Chart02.Checked = True
        Me.CB_Chart02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart02.Location = New System.Drawing.Point(12, 146)
        Me.CB_Chart02.Name = "CB_Chart02"
        Me.CB_Chart02.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart02.TabIndex = 210
        Me.ToolTip1.SetToolTip(Me.CB_Chart02, "Shows Graph in the Chart")
        Me.CB_Chart02.UseVisualStyleBackColor = True
        '
        'CB_Chart03
        '
        Me.CB_Chart03.AutoSize = True
        Me.CB_Chart03.Checked = True
        Me.CB_Chart03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart03.Location = New System.Drawing.Point(12, 161)
        Me.CB_Chart03.Name = "CB_Chart03"
        Me.CB_Chart03.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart03.TabIndex = 211
        Me.ToolTip1.SetToolTip(Me.CB_Chart03, "Shows Graph in the Chart")
        Me.CB_Chart03.UseVisualStyleBackColor = True
        '
        'CB_Chart04
        '
        Me.CB_Chart04.AutoSize = True
        Me.CB_Chart04.Checked = True
        Me.CB_Chart04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart04.Location = New System.Drawing.Point(12, 176)
        Me.CB_Chart04.Name = "CB_Chart04"
        Me.CB_Chart04.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart04.TabIndex = 212
        Me.ToolTip1.SetToolTip(Me.CB_Chart04, "Shows Graph in the Chart")
        Me.CB_Chart04.UseVisualStyleBackColor = True
        '
        'CB_Chart05
        '
        Me.CB_Chart05.AutoSize = True
        Me.CB_Chart05.Checked = True
        Me.CB_Chart05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart05.Location = New System.Drawing.Point(12, 191)
        Me.CB_Chart05.Name = "CB_Chart05"
        Me.CB_Chart05.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart05.TabIndex = 213
        Me.ToolTip1.SetToolTip(Me.CB_Chart05, "Shows Graph in the Chart")
        Me.CB_Chart05.UseVisualStyleBackColor = True
        '
        'CB_Chart06
        '
        Me.CB_Chart06.AutoSize = True
        Me.CB_Chart06.Checked = True
        Me.CB_Chart06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart06.Location = New System.Drawing.Point(12, 206)
        Me.CB_Chart06.Name = "CB_Chart06"
        Me.CB_Chart06.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart06.TabIndex = 214
        Me.ToolTip1.SetToolTip(Me.CB_Chart06, "Shows Graph in the Chart")
        Me.CB_Chart06.UseVisualStyleBackColor = True
        '
        'CB_Chart07
        '
        Me.CB_Chart07.AutoSize = True
        Me.CB_Chart07.Checked = True
        Me.CB_Chart07.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart07.Location = New System.Drawing.Point(12, 221)
        Me.CB_Chart07.Name = "CB_Chart07"
        Me.CB_Chart07.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart07.TabIndex = 215
        Me.ToolTip1.SetToolTip(Me.CB_Chart07, "Shows Graph in the Chart")
        Me.CB_Chart07.UseVisualStyleBackColor = True
        '
        'CB_Chart08
        '
        Me.CB_Chart08.AutoSize = True
        Me.CB_Chart08.Checked = True
        Me.CB_Chart08.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart08.Location = New System.Drawing.Point(12, 236)
        Me.CB_Chart08.Name = "CB_Chart08"
        Me.CB_Chart08.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart08.TabIndex = 216
        Me.ToolTip1.SetToolTip(Me.CB_Chart08, "Shows Graph in the Chart")
        Me.CB_Chart08.UseVisualStyleBackColor = True
        '
        'CB_Chart09
        '
        Me.CB_Chart09.AutoSize = True
        Me.CB_Chart09.Checked = True
        Me.CB_Chart09.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart09.Location = New System.Drawing.Point(12, 251)
        Me.CB_Chart09.Name = "CB_Chart09"
        Me.CB_Chart09.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart09.TabIndex = 217
        Me.ToolTip1.SetToolTip(Me.CB_Chart09, "Shows Graph in the Chart")
        Me.CB_Chart09.UseVisualStyleBackColor = True
        '
        'CB_Chart10
        '
        Me.CB_Chart10.AutoSize = True
        Me.CB_Chart10.Checked = True
        Me.CB_Chart10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart10.Location = New System.Drawing.Point(12, 266)
        Me.CB_Chart10.Name = "CB_Chart10"
        Me.CB_Chart10.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart10.TabIndex = 218
        Me.ToolTip1.SetToolTip(Me.CB_Chart10, "Shows Graph in the Chart")
        Me.CB_Chart10.UseVisualStyleBackColor = True
        '
        'CB_Chart11
        '
        Me.CB_Chart11.AutoSize = True
        Me.CB_Chart11.Checked = True
        Me.CB_Chart11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart11.Location = New System.Drawing.Point(12, 281)
        Me.CB_Chart11.Name = "CB_Chart11"
        Me.CB_Chart11.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart11.TabIndex = 219
        Me.ToolTip1.SetToolTip(Me.CB_Chart11, "Shows Graph in the Chart")
        Me.CB_Chart11.UseVisualStyleBackColor = True
        '
        'CB_Chart12
        '
        Me.CB_Chart12.AutoSize = True
        Me.CB_Chart12.Checked = True
        Me.CB_Chart12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart12.Location = New System.Drawing.Point(12, 296)
        Me.CB_Chart12.Name = "CB_Chart12"
        Me.CB_Chart12.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart12.TabIndex = 220
        Me.ToolTip1.SetToolTip(Me.CB_Chart12, "Shows Graph in the Chart")
        Me.CB_Chart12.UseVisualStyleBackColor = True
        '
        'CB_Chart13
        '
        Me.CB_Chart13.AutoSize = True
        Me.CB_Chart13.Checked = True
        Me.CB_Chart13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart13.Location = New System.Drawing.Point(12, 311)
        Me.CB_Chart13.Name = "CB_Chart13"
        Me.CB_Chart13.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart13.TabIndex = 221
        Me.ToolTip1.SetToolTip(Me.CB_Chart13, "Shows Graph in the Chart")
        Me.CB_Chart13.UseVisualStyleBackColor = True
        '
        'CB_Chart14
        '
        Me.CB_Chart14.AutoSize = True
        Me.CB_Chart14.Checked = True
        Me.CB_Chart14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart14.Location = New System.Drawing.Point(12, 326)
        Me.CB_Chart14.Name = "CB_Chart14"
        Me.CB_Chart14.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart14.TabIndex = 222
        Me.ToolTip1.SetToolTip(Me.CB_Chart14, "Shows Graph in the Chart")
        Me.CB_Chart14.UseVisualStyleBackColor = True
        '
        'CB_Chart15
        '
        Me.CB_Chart15.AutoSize = True
        Me.CB_Chart15.Checked = True
        Me.CB_Chart15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Chart15.Location = New System.Drawing.Point(12, 341)
        Me.CB_Chart15.Name = "CB_Chart15"
        Me.CB_Chart15.Size = New System.Drawing.Size(15, 14)
        Me.CB_Chart15.TabIndex = 223
        Me.ToolTip1.SetToolTip(Me.CB_Chart15, "Shows Graph in the Chart")
        Me.CB_Chart15.UseVisualStyleBackColor = True
        '
        'CB_ChartAll
        '
        Me.CB_ChartAll.AutoSize = True
        Me.CB_ChartAll.Checked = True
        Me.CB_ChartAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_ChartAll.Location = New System.Drawing.Point(12, 101)
        Me.CB_ChartAll.Name = "CB_ChartAll"
        Me.CB_ChartAll.Size = New System.Drawing.Size(15, 14)
        Me.CB_ChartAll.TabIndex = 226
        Me.ToolTip1.SetToolTip(Me.CB_ChartAll, "Set all Grafs on or off")
        Me.CB_ChartAll.UseVisualStyleBackColor = True
        '
        'CB_AutoScale
        '
        Me.CB_AutoScale.AutoSize = True
        Me.CB_AutoScale.Checked = True
        Me.CB_AutoScale.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_AutoScale.Location = New System.Drawing.Point(6, 90)
        Me.CB_AutoScale.Name = "CB_AutoScale"
        Me.CB_AutoScale.Size = New System.Drawing.Size(48, 17)
        Me.CB_AutoScale.TabIndex = 227
        Me.CB_AutoScale.Text = "Auto"
        Me.ToolTip1.SetToolTip(Me.CB_AutoScale, "Shows Graph in the Chart")
        Me.CB_AutoScale.UseVisualStyleBackColor = True
        '
        'L_LCH02
        '
        Me.L_LCH02.AutoSize = True
        Me.L_LCH02.Location = New System.Drawing.Point(26, 146)
        Me.L_LCH02.Name = "L_LCH02"
        Me.L_LCH02.Size = New System.Drawing.Size(63, 13)
        Me.L_LCH02.TabIndex = 130
        Me.L_LCH02.Text = "H3 LiterSen"
        Me.ToolTip1.SetToolTip(Me.L_LCH02, "Useage by Bust-Test: Head 3 Liter-Sensor")
        '
        'L_LCH00
        '
        Me.L_LCH00.AutoSize = True
        Me.L_LCH00.Location = New System.Drawing.Point(26, 116)
        Me.L_LCH00.Name = "L_LCH00"
        Me.L_LCH00.Size = New System.Drawing.Size(65, 13)
        Me.L_LCH00.TabIndex = 140
        Me.L_LCH00.Text = "H3 Pressure"
        Me.ToolTip1.SetToolTip(Me.L_LCH00, "Useage by Bust-Test: Head 3 Pressure-Sensor")
        '
        'L_LCH01
        '
        Me.L_LCH01.AutoSize = True
        Me.L_LCH01.Location = New System.Drawing.Point(26, 131)
        Me.L_LCH01.Name = "L_LCH01"
        Me.L_LCH01.Size = New System.Drawing.Size(60, 13)
        Me.L_LCH01.TabIndex = 131
        Me.L_LCH01.Text = "H3 Buttons"
        Me.ToolTip1.SetToolTip(Me.L_LCH01, "Useage by Bust-Test: Head 3 Start, Red, Green Button")
        '
        'L_LWa01
        '
        Me.L_LWa01.AutoSize = True
        Me.L_LWa01.Location = New System.Drawing.Point(97, 116)
        Me.L_LWa01.Name = "L_LWa01"
        Me.L_LWa01.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa01.TabIndex = 240
        Me.L_LWa01.Text = "Ch 01"
        Me.ToolTip1.SetToolTip(Me.L_LWa01, "Channel Number = Pin Nr. at 37 Pin Connector")
        '
        'CB_Dot
        '
        Me.CB_Dot.AutoSize = True
        Me.CB_Dot.Location = New System.Drawing.Point(6, 113)
        Me.CB_Dot.Name = "CB_Dot"
        Me.CB_Dot.Size = New System.Drawing.Size(43, 17)
        Me.CB_Dot.TabIndex = 229
        Me.CB_Dot.Text = "Dot"
        Me.ToolTip1.SetToolTip(Me.CB_Dot, "Chart as Dot or Line")
        Me.CB_Dot.UseVisualStyleBackColor = True
        '
        'NUD_ThicknessGraf
        '
        Me.NUD_ThicknessGraf.Location = New System.Drawing.Point(61, 111)
        Me.NUD_ThicknessGraf.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUD_ThicknessGraf.Name = "NUD_ThicknessGraf"
        Me.NUD_ThicknessGraf.Size = New System.Drawing.Size(40, 20)
        Me.NUD_ThicknessGraf.TabIndex = 230
        Me.ToolTip1.SetToolTip(Me.NUD_ThicknessGraf, "Thickness-Graf Pixel / Dot")
        Me.NUD_ThicknessGraf.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'B_10V
        '
        Me.B_10V.Location = New System.Drawing.Point(51, 41)
        Me.B_10V.Name = "B_10V"
        Me.B_10V.Size = New System.Drawing.Size(50, 20)
        Me.B_10V.TabIndex = 231
        Me.B_10V.Text = "10 Volt"
        Me.ToolTip1.SetToolTip(Me.B_10V, "Toogle between full range of 10 Volt positive and current values of min - max")
        Me.B_10V.UseVisualStyleBackColor = True
        '
        'B_Reset
        '
        Me.B_Reset.Location = New System.Drawing.Point(5, 17)
        Me.B_Reset.Name = "B_Reset"
        Me.B_Reset.Size = New System.Drawing.Size(96, 20)
        Me.B_Reset.TabIndex = 228
        Me.B_Reset.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.B_Reset, "Start the graf from zero")
        Me.B_Reset.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(495, 326)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 13)
        Me.Label9.TabIndex = 198
        Me.Label9.Text = "Number of Readings:"
        '
        'LB_Event
        '
        Me.LB_Event.FormattingEnabled = True
        Me.LB_Event.Location = New System.Drawing.Point(268, 114)
        Me.LB_Event.Name = "LB_Event"
        Me.LB_Event.Size = New System.Drawing.Size(221, 238)
        Me.LB_Event.TabIndex = 195
        '
        'L_NumberOfReadErrors
        '
        Me.L_NumberOfReadErrors.AutoSize = True
        Me.L_NumberOfReadErrors.Location = New System.Drawing.Point(611, 341)
        Me.L_NumberOfReadErrors.Name = "L_NumberOfReadErrors"
        Me.L_NumberOfReadErrors.Size = New System.Drawing.Size(13, 13)
        Me.L_NumberOfReadErrors.TabIndex = 194
        Me.L_NumberOfReadErrors.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(495, 341)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 13)
        Me.Label12.TabIndex = 193
        Me.Label12.Text = "Number of Read Errors:"
        '
        'L_A13
        '
        Me.L_A13.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A13.Location = New System.Drawing.Point(198, 311)
        Me.L_A13.Name = "L_A13"
        Me.L_A13.Size = New System.Drawing.Size(64, 13)
        Me.L_A13.TabIndex = 191
        Me.L_A13.Text = "-.-----"
        Me.L_A13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A14
        '
        Me.L_A14.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A14.Location = New System.Drawing.Point(198, 326)
        Me.L_A14.Name = "L_A14"
        Me.L_A14.Size = New System.Drawing.Size(64, 13)
        Me.L_A14.TabIndex = 190
        Me.L_A14.Text = "-.-----"
        Me.L_A14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A00
        '
        Me.L_A00.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A00.Location = New System.Drawing.Point(198, 116)
        Me.L_A00.Name = "L_A00"
        Me.L_A00.Size = New System.Drawing.Size(64, 13)
        Me.L_A00.TabIndex = 188
        Me.L_A00.Text = "-.-----"
        Me.L_A00.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A09
        '
        Me.L_A09.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A09.Location = New System.Drawing.Point(198, 251)
        Me.L_A09.Name = "L_A09"
        Me.L_A09.Size = New System.Drawing.Size(64, 13)
        Me.L_A09.TabIndex = 187
        Me.L_A09.Text = "-.-----"
        Me.L_A09.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A10
        '
        Me.L_A10.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A10.Location = New System.Drawing.Point(198, 266)
        Me.L_A10.Name = "L_A10"
        Me.L_A10.Size = New System.Drawing.Size(64, 13)
        Me.L_A10.TabIndex = 186
        Me.L_A10.Text = "-.-----"
        Me.L_A10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A11
        '
        Me.L_A11.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A11.Location = New System.Drawing.Point(198, 281)
        Me.L_A11.Name = "L_A11"
        Me.L_A11.Size = New System.Drawing.Size(64, 13)
        Me.L_A11.TabIndex = 185
        Me.L_A11.Text = "-.-----"
        Me.L_A11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A12
        '
        Me.L_A12.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A12.Location = New System.Drawing.Point(198, 296)
        Me.L_A12.Name = "L_A12"
        Me.L_A12.Size = New System.Drawing.Size(64, 13)
        Me.L_A12.TabIndex = 184
        Me.L_A12.Text = "-.-----"
        Me.L_A12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A05
        '
        Me.L_A05.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A05.Location = New System.Drawing.Point(198, 191)
        Me.L_A05.Name = "L_A05"
        Me.L_A05.Size = New System.Drawing.Size(64, 13)
        Me.L_A05.TabIndex = 183
        Me.L_A05.Text = "-.-----"
        Me.L_A05.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A06
        '
        Me.L_A06.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A06.Location = New System.Drawing.Point(198, 206)
        Me.L_A06.Name = "L_A06"
        Me.L_A06.Size = New System.Drawing.Size(64, 13)
        Me.L_A06.TabIndex = 182
        Me.L_A06.Text = "-.-----"
        Me.L_A06.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A07
        '
        Me.L_A07.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A07.Location = New System.Drawing.Point(198, 221)
        Me.L_A07.Name = "L_A07"
        Me.L_A07.Size = New System.Drawing.Size(64, 13)
        Me.L_A07.TabIndex = 181
        Me.L_A07.Text = "-.-----"
        Me.L_A07.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A08
        '
        Me.L_A08.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A08.Location = New System.Drawing.Point(198, 236)
        Me.L_A08.Name = "L_A08"
        Me.L_A08.Size = New System.Drawing.Size(64, 13)
        Me.L_A08.TabIndex = 180
        Me.L_A08.Text = "-.-----"
        Me.L_A08.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A01
        '
        Me.L_A01.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A01.Location = New System.Drawing.Point(198, 131)
        Me.L_A01.Name = "L_A01"
        Me.L_A01.Size = New System.Drawing.Size(64, 13)
        Me.L_A01.TabIndex = 179
        Me.L_A01.Text = "-.-----"
        Me.L_A01.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A02
        '
        Me.L_A02.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A02.Location = New System.Drawing.Point(198, 146)
        Me.L_A02.Name = "L_A02"
        Me.L_A02.Size = New System.Drawing.Size(64, 13)
        Me.L_A02.TabIndex = 178
        Me.L_A02.Text = "-.-----"
        Me.L_A02.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A03
        '
        Me.L_A03.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A03.Location = New System.Drawing.Point(198, 161)
        Me.L_A03.Name = "L_A03"
        Me.L_A03.Size = New System.Drawing.Size(64, 13)
        Me.L_A03.TabIndex = 177
        Me.L_A03.Text = "-.-----"
        Me.L_A03.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_A04
        '
        Me.L_A04.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_A04.Location = New System.Drawing.Point(198, 176)
        Me.L_A04.Name = "L_A04"
        Me.L_A04.Size = New System.Drawing.Size(64, 13)
        Me.L_A04.TabIndex = 176
        Me.L_A04.Text = "-.-----"
        Me.L_A04.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val13
        '
        Me.L_Val13.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val13.Location = New System.Drawing.Point(137, 311)
        Me.L_Val13.Name = "L_Val13"
        Me.L_Val13.Size = New System.Drawing.Size(50, 13)
        Me.L_Val13.TabIndex = 159
        Me.L_Val13.Text = "-.---"
        Me.L_Val13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val14
        '
        Me.L_Val14.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val14.Location = New System.Drawing.Point(137, 326)
        Me.L_Val14.Name = "L_Val14"
        Me.L_Val14.Size = New System.Drawing.Size(50, 13)
        Me.L_Val14.TabIndex = 158
        Me.L_Val14.Text = "-.---"
        Me.L_Val14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val00
        '
        Me.L_Val00.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val00.Location = New System.Drawing.Point(137, 116)
        Me.L_Val00.Name = "L_Val00"
        Me.L_Val00.Size = New System.Drawing.Size(50, 13)
        Me.L_Val00.TabIndex = 156
        Me.L_Val00.Text = "-.---"
        Me.L_Val00.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val09
        '
        Me.L_Val09.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val09.Location = New System.Drawing.Point(137, 251)
        Me.L_Val09.Name = "L_Val09"
        Me.L_Val09.Size = New System.Drawing.Size(50, 13)
        Me.L_Val09.TabIndex = 155
        Me.L_Val09.Text = "-.---"
        Me.L_Val09.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val10
        '
        Me.L_Val10.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val10.Location = New System.Drawing.Point(137, 266)
        Me.L_Val10.Name = "L_Val10"
        Me.L_Val10.Size = New System.Drawing.Size(50, 13)
        Me.L_Val10.TabIndex = 154
        Me.L_Val10.Text = "-.---"
        Me.L_Val10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val11
        '
        Me.L_Val11.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val11.Location = New System.Drawing.Point(137, 281)
        Me.L_Val11.Name = "L_Val11"
        Me.L_Val11.Size = New System.Drawing.Size(50, 13)
        Me.L_Val11.TabIndex = 153
        Me.L_Val11.Text = "-.---"
        Me.L_Val11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val12
        '
        Me.L_Val12.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val12.Location = New System.Drawing.Point(137, 296)
        Me.L_Val12.Name = "L_Val12"
        Me.L_Val12.Size = New System.Drawing.Size(50, 13)
        Me.L_Val12.TabIndex = 152
        Me.L_Val12.Text = "-.---"
        Me.L_Val12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val05
        '
        Me.L_Val05.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val05.Location = New System.Drawing.Point(137, 191)
        Me.L_Val05.Name = "L_Val05"
        Me.L_Val05.Size = New System.Drawing.Size(50, 13)
        Me.L_Val05.TabIndex = 151
        Me.L_Val05.Text = "-.---"
        Me.L_Val05.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val06
        '
        Me.L_Val06.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val06.Location = New System.Drawing.Point(137, 206)
        Me.L_Val06.Name = "L_Val06"
        Me.L_Val06.Size = New System.Drawing.Size(50, 13)
        Me.L_Val06.TabIndex = 150
        Me.L_Val06.Text = "-.---"
        Me.L_Val06.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val07
        '
        Me.L_Val07.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val07.Location = New System.Drawing.Point(137, 221)
        Me.L_Val07.Name = "L_Val07"
        Me.L_Val07.Size = New System.Drawing.Size(50, 13)
        Me.L_Val07.TabIndex = 149
        Me.L_Val07.Text = "-.---"
        Me.L_Val07.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val08
        '
        Me.L_Val08.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val08.Location = New System.Drawing.Point(137, 236)
        Me.L_Val08.Name = "L_Val08"
        Me.L_Val08.Size = New System.Drawing.Size(50, 13)
        Me.L_Val08.TabIndex = 148
        Me.L_Val08.Text = "-.---"
        Me.L_Val08.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val01
        '
        Me.L_Val01.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val01.Location = New System.Drawing.Point(137, 131)
        Me.L_Val01.Name = "L_Val01"
        Me.L_Val01.Size = New System.Drawing.Size(50, 13)
        Me.L_Val01.TabIndex = 147
        Me.L_Val01.Text = "-.---"
        Me.L_Val01.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val02
        '
        Me.L_Val02.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val02.Location = New System.Drawing.Point(137, 146)
        Me.L_Val02.Name = "L_Val02"
        Me.L_Val02.Size = New System.Drawing.Size(50, 13)
        Me.L_Val02.TabIndex = 146
        Me.L_Val02.Text = "-.---"
        Me.L_Val02.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val03
        '
        Me.L_Val03.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val03.Location = New System.Drawing.Point(137, 161)
        Me.L_Val03.Name = "L_Val03"
        Me.L_Val03.Size = New System.Drawing.Size(50, 13)
        Me.L_Val03.TabIndex = 145
        Me.L_Val03.Text = "-.---"
        Me.L_Val03.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_Val04
        '
        Me.L_Val04.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Val04.Location = New System.Drawing.Point(137, 176)
        Me.L_Val04.Name = "L_Val04"
        Me.L_Val04.Size = New System.Drawing.Size(50, 13)
        Me.L_Val04.TabIndex = 144
        Me.L_Val04.Text = "-.---"
        Me.L_Val04.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_LCH13
        '
        Me.L_LCH13.AutoSize = True
        Me.L_LCH13.Location = New System.Drawing.Point(26, 311)
        Me.L_LCH13.Name = "L_LCH13"
        Me.L_LCH13.Size = New System.Drawing.Size(65, 13)
        Me.L_LCH13.TabIndex = 143
        Me.L_LCH13.Text = "H2 Pressure"
        '
        'L_LCH14
        '
        Me.L_LCH14.AutoSize = True
        Me.L_LCH14.Location = New System.Drawing.Point(26, 326)
        Me.L_LCH14.Name = "L_LCH14"
        Me.L_LCH14.Size = New System.Drawing.Size(60, 13)
        Me.L_LCH14.TabIndex = 142
        Me.L_LCH14.Text = "H2 Buttons"
        '
        'L_LCH15
        '
        Me.L_LCH15.AutoSize = True
        Me.L_LCH15.Location = New System.Drawing.Point(26, 341)
        Me.L_LCH15.Name = "L_LCH15"
        Me.L_LCH15.Size = New System.Drawing.Size(63, 13)
        Me.L_LCH15.TabIndex = 141
        Me.L_LCH15.Text = "H2 LiterSen"
        '
        'L_LCH09
        '
        Me.L_LCH09.AutoSize = True
        Me.L_LCH09.Location = New System.Drawing.Point(26, 251)
        Me.L_LCH09.Name = "L_LCH09"
        Me.L_LCH09.Size = New System.Drawing.Size(0, 13)
        Me.L_LCH09.TabIndex = 139
        '
        'L_LCH10
        '
        Me.L_LCH10.AutoSize = True
        Me.L_LCH10.Location = New System.Drawing.Point(26, 266)
        Me.L_LCH10.Name = "L_LCH10"
        Me.L_LCH10.Size = New System.Drawing.Size(65, 13)
        Me.L_LCH10.TabIndex = 138
        Me.L_LCH10.Text = "H1 Pressure"
        '
        'L_LCH11
        '
        Me.L_LCH11.AutoSize = True
        Me.L_LCH11.Location = New System.Drawing.Point(26, 281)
        Me.L_LCH11.Name = "L_LCH11"
        Me.L_LCH11.Size = New System.Drawing.Size(60, 13)
        Me.L_LCH11.TabIndex = 137
        Me.L_LCH11.Text = "H1 Buttons"
        '
        'L_LCH12
        '
        Me.L_LCH12.AutoSize = True
        Me.L_LCH12.Location = New System.Drawing.Point(26, 296)
        Me.L_LCH12.Name = "L_LCH12"
        Me.L_LCH12.Size = New System.Drawing.Size(63, 13)
        Me.L_LCH12.TabIndex = 136
        Me.L_LCH12.Text = "H1 LiterSen"
        '
        'L_LCH05
        '
        Me.L_LCH05.AutoSize = True
        Me.L_LCH05.Location = New System.Drawing.Point(26, 191)
        Me.L_LCH05.Name = "L_LCH05"
        Me.L_LCH05.Size = New System.Drawing.Size(63, 13)
        Me.L_LCH05.TabIndex = 135
        Me.L_LCH05.Text = "H4 LiterSen"
        '
        'L_LCH06
        '
        Me.L_LCH06.AutoSize = True
        Me.L_LCH06.Location = New System.Drawing.Point(26, 206)
        Me.L_LCH06.Name = "L_LCH06"
        Me.L_LCH06.Size = New System.Drawing.Size(65, 13)
        Me.L_LCH06.TabIndex = 134
        Me.L_LCH06.Text = "H5 Pressure"
        '
        'L_LCH07
        '
        Me.L_LCH07.AutoSize = True
        Me.L_LCH07.Location = New System.Drawing.Point(26, 221)
        Me.L_LCH07.Name = "L_LCH07"
        Me.L_LCH07.Size = New System.Drawing.Size(60, 13)
        Me.L_LCH07.TabIndex = 133
        Me.L_LCH07.Text = "H5 Buttons"
        '
        'L_LCH08
        '
        Me.L_LCH08.AutoSize = True
        Me.L_LCH08.Location = New System.Drawing.Point(26, 236)
        Me.L_LCH08.Name = "L_LCH08"
        Me.L_LCH08.Size = New System.Drawing.Size(63, 13)
        Me.L_LCH08.TabIndex = 132
        Me.L_LCH08.Text = "H5 LiterSen"
        '
        'L_LCH03
        '
        Me.L_LCH03.AutoSize = True
        Me.L_LCH03.Location = New System.Drawing.Point(26, 161)
        Me.L_LCH03.Name = "L_LCH03"
        Me.L_LCH03.Size = New System.Drawing.Size(65, 13)
        Me.L_LCH03.TabIndex = 129
        Me.L_LCH03.Text = "H4 Pressure"
        '
        'L_LCH04
        '
        Me.L_LCH04.AutoSize = True
        Me.L_LCH04.Location = New System.Drawing.Point(26, 176)
        Me.L_LCH04.Name = "L_LCH04"
        Me.L_LCH04.Size = New System.Drawing.Size(60, 13)
        Me.L_LCH04.TabIndex = 128
        Me.L_LCH04.Text = "H4 Buttons"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(495, 281)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "Running since:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(495, 266)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "Started at:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(495, 311)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 125
        Me.Label2.Text = "Number of Loops:"
        '
        'Timer1
        '
        '
        'C1Chart1
        '
        Me.C1Chart1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.C1Chart1.Location = New System.Drawing.Point(12, 360)
        Me.C1Chart1.Name = "C1Chart1"
        Me.C1Chart1.PropBag = resources.GetString("C1Chart1.PropBag")
        Me.C1Chart1.Size = New System.Drawing.Size(843, 312)
        Me.C1Chart1.TabIndex = 202
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.B_10V)
        Me.GroupBox1.Controls.Add(Me.NUD_ThicknessGraf)
        Me.GroupBox1.Controls.Add(Me.CB_Dot)
        Me.GroupBox1.Controls.Add(Me.B_Reset)
        Me.GroupBox1.Controls.Add(Me.CB_AutoScale)
        Me.GroupBox1.Controls.Add(Me.TB_ChartVoltageMax)
        Me.GroupBox1.Controls.Add(Me.TB_ChartVoltageMin)
        Me.GroupBox1.Controls.Add(Me.TB_ChartTime)
        Me.GroupBox1.Location = New System.Drawing.Point(749, 215)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(106, 139)
        Me.GroupBox1.TabIndex = 224
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Chart Skales"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TB_WaitingTime)
        Me.GroupBox2.Controls.Add(Me.L_TimeForConvert)
        Me.GroupBox2.Controls.Add(Me.L_TimeToNextLoop)
        Me.GroupBox2.Controls.Add(Me.L_TimeForConvertAv)
        Me.GroupBox2.Controls.Add(Me.L_TimeToNextLoopAv)
        Me.GroupBox2.Location = New System.Drawing.Point(749, 113)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(106, 96)
        Me.GroupBox2.TabIndex = 227
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Speed"
        '
        'C1Sparkline1
        '
        Me.C1Sparkline1.Location = New System.Drawing.Point(32736, 32115)
        Me.C1Sparkline1.Name = "C1Sparkline1"
        Me.C1Sparkline1.Size = New System.Drawing.Size(400, 300)
        Me.C1Sparkline1.TabIndex = 228
        Me.C1Sparkline1.Text = "C1Sparkline1"
        '
        'L_LWa14
        '
        Me.L_LWa14.AutoSize = True
        Me.L_LWa14.Location = New System.Drawing.Point(97, 311)
        Me.L_LWa14.Name = "L_LWa14"
        Me.L_LWa14.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa14.TabIndex = 243
        Me.L_LWa14.Text = "Ch 14"
        '
        'L_LWa15
        '
        Me.L_LWa15.AutoSize = True
        Me.L_LWa15.Location = New System.Drawing.Point(97, 326)
        Me.L_LWa15.Name = "L_LWa15"
        Me.L_LWa15.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa15.TabIndex = 242
        Me.L_LWa15.Text = "Ch 15"
        '
        'L_LWa16
        '
        Me.L_LWa16.AutoSize = True
        Me.L_LWa16.Location = New System.Drawing.Point(97, 341)
        Me.L_LWa16.Name = "L_LWa16"
        Me.L_LWa16.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa16.TabIndex = 241
        Me.L_LWa16.Text = "Ch 16"
        '
        'L_LWa11
        '
        Me.L_LWa11.AutoSize = True
        Me.L_LWa11.Location = New System.Drawing.Point(97, 266)
        Me.L_LWa11.Name = "L_LWa11"
        Me.L_LWa11.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa11.TabIndex = 239
        Me.L_LWa11.Text = "Ch 11"
        '
        'L_LWa12
        '
        Me.L_LWa12.AutoSize = True
        Me.L_LWa12.Location = New System.Drawing.Point(97, 281)
        Me.L_LWa12.Name = "L_LWa12"
        Me.L_LWa12.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa12.TabIndex = 238
        Me.L_LWa12.Text = "Ch 12"
        '
        'L_LWa13
        '
        Me.L_LWa13.AutoSize = True
        Me.L_LWa13.Location = New System.Drawing.Point(97, 296)
        Me.L_LWa13.Name = "L_LWa13"
        Me.L_LWa13.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa13.TabIndex = 237
        Me.L_LWa13.Text = "Ch 13"
        '
        'L_LWa06
        '
        Me.L_LWa06.AutoSize = True
        Me.L_LWa06.Location = New System.Drawing.Point(97, 191)
        Me.L_LWa06.Name = "L_LWa06"
        Me.L_LWa06.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa06.TabIndex = 236
        Me.L_LWa06.Text = "Ch 06"
        '
        'L_LWa07
        '
        Me.L_LWa07.AutoSize = True
        Me.L_LWa07.Location = New System.Drawing.Point(97, 206)
        Me.L_LWa07.Name = "L_LWa07"
        Me.L_LWa07.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa07.TabIndex = 235
        Me.L_LWa07.Text = "Ch 07"
        '
        'L_LWa08
        '
        Me.L_LWa08.AutoSize = True
        Me.L_LWa08.Location = New System.Drawing.Point(97, 221)
        Me.L_LWa08.Name = "L_LWa08"
        Me.L_LWa08.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa08.TabIndex = 234
        Me.L_LWa08.Text = "Ch 08"
        '
        'L_LWa09
        '
        Me.L_LWa09.AutoSize = True
        Me.L_LWa09.Location = New System.Drawing.Point(97, 236)
        Me.L_LWa09.Name = "L_LWa09"
        Me.L_LWa09.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa09.TabIndex = 233
        Me.L_LWa09.Text = "Ch 09"
        '
        'L_LWa03
        '
        Me.L_LWa03.AutoSize = True
        Me.L_LWa03.Location = New System.Drawing.Point(97, 146)
        Me.L_LWa03.Name = "L_LWa03"
        Me.L_LWa03.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa03.TabIndex = 231
        Me.L_LWa03.Text = "Ch 03"
        '
        'L_LWa02
        '
        Me.L_LWa02.AutoSize = True
        Me.L_LWa02.Location = New System.Drawing.Point(97, 131)
        Me.L_LWa02.Name = "L_LWa02"
        Me.L_LWa02.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa02.TabIndex = 232
        Me.L_LWa02.Text = "Ch 02"
        '
        'L_LWa04
        '
        Me.L_LWa04.AutoSize = True
        Me.L_LWa04.Location = New System.Drawing.Point(97, 161)
        Me.L_LWa04.Name = "L_LWa04"
        Me.L_LWa04.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa04.TabIndex = 230
        Me.L_LWa04.Text = "Ch 04"
        '
        'L_LWa05
        '
        Me.L_LWa05.AutoSize = True
        Me.L_LWa05.Location = New System.Drawing.Point(97, 176)
        Me.L_LWa05.Name = "L_LWa05"
        Me.L_LWa05.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa05.TabIndex = 229
        Me.L_LWa05.Text = "Ch 05"
        '
        'L_LWa10
        '
        Me.L_LWa10.AutoSize = True
        Me.L_LWa10.Location = New System.Drawing.Point(97, 251)
        Me.L_LWa10.Name = "L_LWa10"
        Me.L_LWa10.Size = New System.Drawing.Size(35, 13)
        Me.L_LWa10.TabIndex = 244
        Me.L_LWa10.Text = "Ch 10"
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'F_AD_Conv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(867, 675)
        Me.Controls.Add(Me.L_LWa10)
        Me.Controls.Add(Me.L_LWa14)
        Me.Controls.Add(Me.L_LWa15)
        Me.Controls.Add(Me.L_LWa16)
        Me.Controls.Add(Me.L_LWa11)
        Me.Controls.Add(Me.L_LWa12)
        Me.Controls.Add(Me.L_LWa13)
        Me.Controls.Add(Me.L_LWa06)
        Me.Controls.Add(Me.L_LWa07)
        Me.Controls.Add(Me.L_LWa08)
        Me.Controls.Add(Me.L_LWa09)
        Me.Controls.Add(Me.L_LWa03)
        Me.Controls.Add(Me.L_LWa01)
        Me.Controls.Add(Me.L_LWa02)
        Me.Controls.Add(Me.L_LWa04)
        Me.Controls.Add(Me.L_LWa05)
        Me.Controls.Add(Me.C1Sparkline1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CB_ChartAll)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CB_Chart15)
        Me.Controls.Add(Me.CB_Chart14)
        Me.Controls.Add(Me.CB_Chart13)
        Me.Controls.Add(Me.CB_Chart12)
        Me.Controls.Add(Me.CB_Chart11)
        Me.Controls.Add(Me.CB_Chart10)
        Me.Controls.Add(Me.CB_Chart09)
        Me.Controls.Add(Me.CB_Chart08)
        Me.Controls.Add(Me.CB_Chart07)
        Me.Controls.Add(Me.CB_Chart06)
        Me.Controls.Add(Me.CB_Chart05)
        Me.Controls.Add(Me.CB_Chart04)
        Me.Controls.Add(Me.CB_Chart03)
        Me.Controls.Add(Me.CB_Chart02)
        Me.Controls.Add(Me.CB_Chart01)
        Me.Controls.Add(Me.CB_Chart00)
        Me.Controls.Add(Me.C1Chart1)
        Me.Controls.Add(Me.CB_OpenEveryLoop)
        Me.Controls.Add(Me.CB_CloseEveryLoop)
        Me.Controls.Add(Me.L_CounterReadings)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.B_CloseReopen)
        Me.Controls.Add(Me.NUD_AutoReOpen)
        Me.Controls.Add(Me.LB_Event)
        Me.Controls.Add(Me.L_NumberOfReadErrors)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.B_zero)
        Me.Controls.Add(Me.L_A13)
        Me.Controls.Add(Me.L_A14)
        Me.Controls.Add(Me.L_A15)
        Me.Controls.Add(Me.L_A00)
        Me.Controls.Add(Me.L_A09)
        Me.Controls.Add(Me.L_A10)
        Me.Controls.Add(Me.L_A11)
        Me.Controls.Add(Me.L_A12)
        Me.Controls.Add(Me.L_A05)
        Me.Controls.Add(Me.L_A06)
        Me.Controls.Add(Me.L_A07)
        Me.Controls.Add(Me.L_A08)
        Me.Controls.Add(Me.L_A01)
        Me.Controls.Add(Me.L_A02)
        Me.Controls.Add(Me.L_A03)
        Me.Controls.Add(Me.L_A04)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.NUD_range)
        Me.Controls.Add(Me.TB_Devicename)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.L_Assemblyname)
        Me.Controls.Add(Me.L_Speicherort)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.L_RunningSince)
        Me.Controls.Add(Me.L_StartedAt)
        Me.Controls.Add(Me.L_CounterLoop)
        Me.Controls.Add(Me.L_Val13)
        Me.Controls.Add(Me.L_Val14)
        Me.Controls.Add(Me.L_Val15)
        Me.Controls.Add(Me.L_Val00)
        Me.Controls.Add(Me.L_Val09)
        Me.Controls.Add(Me.L_Val10)
        Me.Controls.Add(Me.L_Val11)
        Me.Controls.Add(Me.L_Val12)
        Me.Controls.Add(Me.L_Val05)
        Me.Controls.Add(Me.L_Val06)
        Me.Controls.Add(Me.L_Val07)
        Me.Controls.Add(Me.L_Val08)
        Me.Controls.Add(Me.L_Val01)
        Me.Controls.Add(Me.L_Val02)
        Me.Controls.Add(Me.L_Val03)
        Me.Controls.Add(Me.L_Val04)
        Me.Controls.Add(Me.L_LCH13)
        Me.Controls.Add(Me.L_LCH14)
        Me.Controls.Add(Me.L_LCH15)
        Me.Controls.Add(Me.L_LCH09)
        Me.Controls.Add(Me.L_LCH10)
        Me.Controls.Add(Me.L_LCH11)
        Me.Controls.Add(Me.L_LCH12)
        Me.Controls.Add(Me.L_LCH05)
        Me.Controls.Add(Me.L_LCH06)
        Me.Controls.Add(Me.L_LCH07)
        Me.Controls.Add(Me.L_LCH08)
        Me.Controls.Add(Me.L_LCH02)
        Me.Controls.Add(Me.L_LCH00)
        Me.Controls.Add(Me.L_LCH01)
        Me.Controls.Add(Me.L_LCH03)
        Me.Controls.Add(Me.L_LCH04)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_AD_Conv"
        Me.Text = "Form1"
        CType(Me.NUD_AutoReOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_range, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_ThicknessGraf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CB_OpenEveryLoop As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CB_CloseEveryLoop As System.Windows.Forms.CheckBox
    Friend WithEvents L_CounterReadings As System.Windows.Forms.Label
    Friend WithEvents B_CloseReopen As System.Windows.Forms.Button
    Friend WithEvents NUD_AutoReOpen As System.Windows.Forms.NumericUpDown
    Friend WithEvents B_zero As System.Windows.Forms.Button
    Friend WithEvents L_A15 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NUD_range As System.Windows.Forms.NumericUpDown
    Friend WithEvents L_TimeToNextLoopAv As System.Windows.Forms.Label
    Friend WithEvents L_TimeForConvertAv As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents L_TimeToNextLoop As System.Windows.Forms.Label
    Friend WithEvents L_TimeForConvert As System.Windows.Forms.Label
    Friend WithEvents TB_WaitingTime As System.Windows.Forms.TextBox
    Friend WithEvents TB_Devicename As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents L_Assemblyname As System.Windows.Forms.Label
    Friend WithEvents L_Speicherort As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents L_RunningSince As System.Windows.Forms.Label
    Friend WithEvents L_StartedAt As System.Windows.Forms.Label
    Friend WithEvents L_CounterLoop As System.Windows.Forms.Label
    Friend WithEvents L_Val15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LB_Event As System.Windows.Forms.ListBox
    Friend WithEvents L_NumberOfReadErrors As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents L_A13 As System.Windows.Forms.Label
    Friend WithEvents L_A14 As System.Windows.Forms.Label
    Friend WithEvents L_A00 As System.Windows.Forms.Label
    Friend WithEvents L_A09 As System.Windows.Forms.Label
    Friend WithEvents L_A10 As System.Windows.Forms.Label
    Friend WithEvents L_A11 As System.Windows.Forms.Label
    Friend WithEvents L_A12 As System.Windows.Forms.Label
    Friend WithEvents L_A05 As System.Windows.Forms.Label
    Friend WithEvents L_A06 As System.Windows.Forms.Label
    Friend WithEvents L_A07 As System.Windows.Forms.Label
    Friend WithEvents L_A08 As System.Windows.Forms.Label
    Friend WithEvents L_A01 As System.Windows.Forms.Label
    Friend WithEvents L_A02 As System.Windows.Forms.Label
    Friend WithEvents L_A03 As System.Windows.Forms.Label
    Friend WithEvents L_A04 As System.Windows.Forms.Label
    Friend WithEvents L_Val13 As System.Windows.Forms.Label
    Friend WithEvents L_Val14 As System.Windows.Forms.Label
    Friend WithEvents L_Val00 As System.Windows.Forms.Label
    Friend WithEvents L_Val09 As System.Windows.Forms.Label
    Friend WithEvents L_Val10 As System.Windows.Forms.Label
    Friend WithEvents L_Val11 As System.Windows.Forms.Label
    Friend WithEvents L_Val12 As System.Windows.Forms.Label
    Friend WithEvents L_Val05 As System.Windows.Forms.Label
    Friend WithEvents L_Val06 As System.Windows.Forms.Label
    Friend WithEvents L_Val07 As System.Windows.Forms.Label
    Friend WithEvents L_Val08 As System.Windows.Forms.Label
    Friend WithEvents L_Val01 As System.Windows.Forms.Label
    Friend WithEvents L_Val02 As System.Windows.Forms.Label
    Friend WithEvents L_Val03 As System.Windows.Forms.Label
    Friend WithEvents L_Val04 As System.Windows.Forms.Label
    Friend WithEvents L_LCH13 As System.Windows.Forms.Label
    Friend WithEvents L_LCH14 As System.Windows.Forms.Label
    Friend WithEvents L_LCH15 As System.Windows.Forms.Label
    Friend WithEvents L_LCH09 As System.Windows.Forms.Label
    Friend WithEvents L_LCH10 As System.Windows.Forms.Label
    Friend WithEvents L_LCH11 As System.Windows.Forms.Label
    Friend WithEvents L_LCH12 As System.Windows.Forms.Label
    Friend WithEvents L_LCH05 As System.Windows.Forms.Label
    Friend WithEvents L_LCH06 As System.Windows.Forms.Label
    Friend WithEvents L_LCH07 As System.Windows.Forms.Label
    Friend WithEvents L_LCH08 As System.Windows.Forms.Label
    Friend WithEvents L_LCH02 As System.Windows.Forms.Label
    Friend WithEvents L_LCH00 As System.Windows.Forms.Label
    Friend WithEvents L_LCH01 As System.Windows.Forms.Label
    Friend WithEvents L_LCH03 As System.Windows.Forms.Label
    Friend WithEvents L_LCH04 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents C1Chart1 As C1.Win.C1Chart.C1Chart
    Friend WithEvents TB_ChartVoltageMax As System.Windows.Forms.TextBox
    Friend WithEvents TB_ChartVoltageMin As System.Windows.Forms.TextBox
    Friend WithEvents TB_ChartTime As System.Windows.Forms.TextBox
    Friend WithEvents CB_Chart00 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart01 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart02 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart03 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart04 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart05 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart06 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart07 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart08 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart09 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart10 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart11 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart12 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart13 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart14 As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Chart15 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_AutoScale As System.Windows.Forms.CheckBox
    Friend WithEvents CB_ChartAll As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents B_Reset As System.Windows.Forms.Button
    Friend WithEvents C1Sparkline1 As C1.Win.Sparkline.C1Sparkline
    Friend WithEvents L_LWa14 As System.Windows.Forms.Label
    Friend WithEvents L_LWa15 As System.Windows.Forms.Label
    Friend WithEvents L_LWa16 As System.Windows.Forms.Label
    Friend WithEvents L_LWa11 As System.Windows.Forms.Label
    Friend WithEvents L_LWa12 As System.Windows.Forms.Label
    Friend WithEvents L_LWa13 As System.Windows.Forms.Label
    Friend WithEvents L_LWa06 As System.Windows.Forms.Label
    Friend WithEvents L_LWa07 As System.Windows.Forms.Label
    Friend WithEvents L_LWa08 As System.Windows.Forms.Label
    Friend WithEvents L_LWa09 As System.Windows.Forms.Label
    Friend WithEvents L_LWa03 As System.Windows.Forms.Label
    Friend WithEvents L_LWa01 As System.Windows.Forms.Label
    Friend WithEvents L_LWa02 As System.Windows.Forms.Label
    Friend WithEvents L_LWa04 As System.Windows.Forms.Label
    Friend WithEvents L_LWa05 As System.Windows.Forms.Label
    Friend WithEvents L_LWa10 As System.Windows.Forms.Label
    Friend WithEvents NUD_ThicknessGraf As System.Windows.Forms.NumericUpDown
    Friend WithEvents CB_Dot As System.Windows.Forms.CheckBox
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents B_10V As System.Windows.Forms.Button
End Class
