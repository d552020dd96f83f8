Partial Class F_Cal
    Inherits System.Windows.Forms.Form

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim C1GaugeRange1 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange2 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer1 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim C1GaugeRange3 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange4 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer2 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim C1GaugeRange5 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange6 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer3 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim C1GaugeRange7 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange8 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer4 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim C1GaugeRange9 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange10 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer5 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim C1GaugeRange11 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange12 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer6 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim C1GaugeRange13 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange14 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer7 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim C1GaugeRange15 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange16 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer8 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim C1GaugeRange17 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange18 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer9 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim C1GaugeRange19 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange20 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer10 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim C1GaugeRange21 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange22 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer11 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim C1GaugeRange23 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange24 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugePointer12 As C1.Win.C1Gauge.C1GaugePointer = New C1.Win.C1Gauge.C1GaugePointer
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Cal))
        Me.L_01_CP = New System.Windows.Forms.Label
        Me.L_01_Volt = New System.Windows.Forms.Label
        Me.L_01_0 = New System.Windows.Forms.Label
        Me.L_01_1 = New System.Windows.Forms.Label
        Me.L_01_2 = New System.Windows.Forms.Label
        Me.L_01_3 = New System.Windows.Forms.Label
        Me.L_01_4 = New System.Windows.Forms.Label
        Me.L_01_5 = New System.Windows.Forms.Label
        Me.L_TP01 = New System.Windows.Forms.Label
        Me.L_CPL01 = New System.Windows.Forms.Label
        Me.L_CPL02 = New System.Windows.Forms.Label
        Me.L_TP02 = New System.Windows.Forms.Label
        Me.L_02_5 = New System.Windows.Forms.Label
        Me.L_02_4 = New System.Windows.Forms.Label
        Me.L_02_3 = New System.Windows.Forms.Label
        Me.L_02_2 = New System.Windows.Forms.Label
        Me.L_02_1 = New System.Windows.Forms.Label
        Me.L_02_0 = New System.Windows.Forms.Label
        Me.L_02_Volt = New System.Windows.Forms.Label
        Me.L_02_CP = New System.Windows.Forms.Label
        Me.L_CPL03 = New System.Windows.Forms.Label
        Me.L_TP03 = New System.Windows.Forms.Label
        Me.L_03_5 = New System.Windows.Forms.Label
        Me.L_03_4 = New System.Windows.Forms.Label
        Me.L_03_3 = New System.Windows.Forms.Label
        Me.L_03_2 = New System.Windows.Forms.Label
        Me.L_03_1 = New System.Windows.Forms.Label
        Me.L_03_0 = New System.Windows.Forms.Label
        Me.L_03_Volt = New System.Windows.Forms.Label
        Me.L_03_CP = New System.Windows.Forms.Label
        Me.L_CPL04 = New System.Windows.Forms.Label
        Me.L_TP04 = New System.Windows.Forms.Label
        Me.L_04_5 = New System.Windows.Forms.Label
        Me.L_04_4 = New System.Windows.Forms.Label
        Me.L_04_3 = New System.Windows.Forms.Label
        Me.L_04_2 = New System.Windows.Forms.Label
        Me.L_04_1 = New System.Windows.Forms.Label
        Me.L_04_0 = New System.Windows.Forms.Label
        Me.L_04_Volt = New System.Windows.Forms.Label
        Me.L_04_CP = New System.Windows.Forms.Label
        Me.L_CPL05 = New System.Windows.Forms.Label
        Me.L_TP05 = New System.Windows.Forms.Label
        Me.L_05_5 = New System.Windows.Forms.Label
        Me.L_05_4 = New System.Windows.Forms.Label
        Me.L_05_3 = New System.Windows.Forms.Label
        Me.L_05_2 = New System.Windows.Forms.Label
        Me.L_05_1 = New System.Windows.Forms.Label
        Me.L_05_0 = New System.Windows.Forms.Label
        Me.L_05_Volt = New System.Windows.Forms.Label
        Me.L_05_CP = New System.Windows.Forms.Label
        Me.L_CPL06 = New System.Windows.Forms.Label
        Me.L_TP06 = New System.Windows.Forms.Label
        Me.L_06_5 = New System.Windows.Forms.Label
        Me.L_06_4 = New System.Windows.Forms.Label
        Me.L_06_3 = New System.Windows.Forms.Label
        Me.L_06_2 = New System.Windows.Forms.Label
        Me.L_06_1 = New System.Windows.Forms.Label
        Me.L_06_0 = New System.Windows.Forms.Label
        Me.L_06_Volt = New System.Windows.Forms.Label
        Me.L_06_CP = New System.Windows.Forms.Label
        Me.L_CPL07 = New System.Windows.Forms.Label
        Me.L_TP07 = New System.Windows.Forms.Label
        Me.L_07_5 = New System.Windows.Forms.Label
        Me.L_07_4 = New System.Windows.Forms.Label
        Me.L_07_3 = New System.Windows.Forms.Label
        Me.L_07_2 = New System.Windows.Forms.Label
        Me.L_07_1 = New System.Windows.Forms.Label
        Me.L_07_0 = New System.Windows.Forms.Label
        Me.L_07_Volt = New System.Windows.Forms.Label
        Me.L_07_CP = New System.Windows.Forms.Label
        Me.L_CPL08 = New System.Windows.Forms.Label
        Me.L_TP08 = New System.Windows.Forms.Label
        Me.L_08_5 = New System.Windows.Forms.Label
        Me.L_08_4 = New System.Windows.Forms.Label
        Me.L_08_3 = New System.Windows.Forms.Label
        Me.L_08_2 = New System.Windows.Forms.Label
        Me.L_08_1 = New System.Windows.Forms.Label
        Me.L_08_0 = New System.Windows.Forms.Label
        Me.L_08_Volt = New System.Windows.Forms.Label
        Me.L_08_CP = New System.Windows.Forms.Label
        Me.L_CPL09 = New System.Windows.Forms.Label
        Me.L_TP09 = New System.Windows.Forms.Label
        Me.L_09_5 = New System.Windows.Forms.Label
        Me.L_09_4 = New System.Windows.Forms.Label
        Me.L_09_3 = New System.Windows.Forms.Label
        Me.L_09_2 = New System.Windows.Forms.Label
        Me.L_09_1 = New System.Windows.Forms.Label
        Me.L_09_0 = New System.Windows.Forms.Label
        Me.L_09_Volt = New System.Windows.Forms.Label
        Me.L_09_CP = New System.Windows.Forms.Label
        Me.L_CPL10 = New System.Windows.Forms.Label
        Me.L_TP10 = New System.Windows.Forms.Label
        Me.L_10_5 = New System.Windows.Forms.Label
        Me.L_10_4 = New System.Windows.Forms.Label
        Me.L_10_3 = New System.Windows.Forms.Label
        Me.L_10_2 = New System.Windows.Forms.Label
        Me.L_10_1 = New System.Windows.Forms.Label
        Me.L_10_0 = New System.Windows.Forms.Label
        Me.L_10_Volt = New System.Windows.Forms.Label
        Me.L_10_CP = New System.Windows.Forms.Label
        Me.L_CPL11 = New System.Windows.Forms.Label
        Me.L_TP11 = New System.Windows.Forms.Label
        Me.L_11_5 = New System.Windows.Forms.Label
        Me.L_11_4 = New System.Windows.Forms.Label
        Me.L_11_3 = New System.Windows.Forms.Label
        Me.L_11_2 = New System.Windows.Forms.Label
        Me.L_11_1 = New System.Windows.Forms.Label
        Me.L_11_0 = New System.Windows.Forms.Label
        Me.L_11_Volt = New System.Windows.Forms.Label
        Me.L_11_CP = New System.Windows.Forms.Label
        Me.L_CPL12 = New System.Windows.Forms.Label
        Me.L_TP12 = New System.Windows.Forms.Label
        Me.L_12_5 = New System.Windows.Forms.Label
        Me.L_12_4 = New System.Windows.Forms.Label
        Me.L_12_3 = New System.Windows.Forms.Label
        Me.L_12_2 = New System.Windows.Forms.Label
        Me.L_12_1 = New System.Windows.Forms.Label
        Me.L_12_0 = New System.Windows.Forms.Label
        Me.L_12_Volt = New System.Windows.Forms.Label
        Me.L_12_CP = New System.Windows.Forms.Label
        Me.B_CalPr = New System.Windows.Forms.Button
        Me.B_CalVo = New System.Windows.Forms.Button
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.NUD_CalSpeed = New System.Windows.Forms.NumericUpDown
        Me.NUD_Cal_Elevation = New System.Windows.Forms.NumericUpDown
        Me.NUD_Cal_Temperatur = New System.Windows.Forms.NumericUpDown
        Me.L_EleCal_Observe = New System.Windows.Forms.Label
        Me.NUD_SensorRange = New System.Windows.Forms.NumericUpDown
        Me.B_cancel = New System.Windows.Forms.Button
        Me.B_save_close = New System.Windows.Forms.Button
        Me.L_Sensor4 = New System.Windows.Forms.Label
        Me.L_Sensor3 = New System.Windows.Forms.Label
        Me.L_Sensor2 = New System.Windows.Forms.Label
        Me.L_Sensor1 = New System.Windows.Forms.Label
        Me.L_Sensor0 = New System.Windows.Forms.Label
        Me.TB_Description = New System.Windows.Forms.TextBox
        Me.B_save_temp = New System.Windows.Forms.Button
        Me.B_load_temp = New System.Windows.Forms.Button
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.CB_cpfvc = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.C1Gauge1 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge1 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge2 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge2 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge3 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge3 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge4 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge4 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge5 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge5 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge6 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge6 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge7 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge7 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge8 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge8 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge9 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge9 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge10 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge10 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge11 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge11 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge12 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge12 = New C1.Win.C1Gauge.C1LinearGauge
        Me.L_NoHead = New System.Windows.Forms.Label
        Me.L_Legend = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.L_MPL12 = New System.Windows.Forms.Label
        Me.L_MPL11 = New System.Windows.Forms.Label
        Me.L_MPL10 = New System.Windows.Forms.Label
        Me.L_MPL09 = New System.Windows.Forms.Label
        Me.L_MPL08 = New System.Windows.Forms.Label
        Me.L_MPL07 = New System.Windows.Forms.Label
        Me.L_MPL06 = New System.Windows.Forms.Label
        Me.L_MPL05 = New System.Windows.Forms.Label
        Me.L_MPL04 = New System.Windows.Forms.Label
        Me.L_MPL03 = New System.Windows.Forms.Label
        Me.L_MPL02 = New System.Windows.Forms.Label
        Me.L_MPL01 = New System.Windows.Forms.Label
        Me.GB_Volume = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.L_MPM12 = New System.Windows.Forms.Label
        Me.L_MPM11 = New System.Windows.Forms.Label
        Me.L_MPM10 = New System.Windows.Forms.Label
        Me.L_MPM09 = New System.Windows.Forms.Label
        Me.L_MPM08 = New System.Windows.Forms.Label
        Me.L_MPM07 = New System.Windows.Forms.Label
        Me.L_MPM06 = New System.Windows.Forms.Label
        Me.L_MPM05 = New System.Windows.Forms.Label
        Me.L_MPM04 = New System.Windows.Forms.Label
        Me.L_MPM03 = New System.Windows.Forms.Label
        Me.L_MPM02 = New System.Windows.Forms.Label
        Me.L_MPM01 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.NUD_CalPressure = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.L_LP01 = New System.Windows.Forms.Label
        Me.L_LP02 = New System.Windows.Forms.Label
        Me.L_LP03 = New System.Windows.Forms.Label
        Me.L_LP04 = New System.Windows.Forms.Label
        Me.L_LP05 = New System.Windows.Forms.Label
        Me.L_LP06 = New System.Windows.Forms.Label
        Me.L_LP07 = New System.Windows.Forms.Label
        Me.L_LP08 = New System.Windows.Forms.Label
        Me.L_LP09 = New System.Windows.Forms.Label
        Me.L_LP10 = New System.Windows.Forms.Label
        Me.L_LP11 = New System.Windows.Forms.Label
        Me.L_LP12 = New System.Windows.Forms.Label
        Me.GB_Pressure = New System.Windows.Forms.GroupBox
        Me.B_ShowOldCalibs = New System.Windows.Forms.Button
        Me.L_01_Head = New System.Windows.Forms.Label
        Me.L_02_Head = New System.Windows.Forms.Label
        Me.L_03_Head = New System.Windows.Forms.Label
        Me.L_12_Head = New System.Windows.Forms.Label
        Me.L_04_Head = New System.Windows.Forms.Label
        Me.L_11_Head = New System.Windows.Forms.Label
        Me.L_05_Head = New System.Windows.Forms.Label
        Me.L_10_Head = New System.Windows.Forms.Label
        Me.L_06_Head = New System.Windows.Forms.Label
        Me.L_09_Head = New System.Windows.Forms.Label
        Me.L_07_Head = New System.Windows.Forms.Label
        Me.L_08_Head = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        CType(Me.NUD_CalSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Cal_Elevation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Cal_Temperatur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_SensorRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Volume.SuspendLayout()
        CType(Me.NUD_CalPressure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Pressure.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'L_01_CP
        '
        Me.L_01_CP.Location = New System.Drawing.Point(150, 20)
        Me.L_01_CP.Name = "L_01_CP"
        Me.L_01_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_01_CP.TabIndex = 1
        Me.L_01_CP.Text = "-.--"
        Me.L_01_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_01_Volt
        '
        Me.L_01_Volt.Location = New System.Drawing.Point(150, 40)
        Me.L_01_Volt.Name = "L_01_Volt"
        Me.L_01_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_01_Volt.TabIndex = 2
        Me.L_01_Volt.Text = "-.---"
        Me.L_01_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_01_0
        '
        Me.L_01_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_01_0.Location = New System.Drawing.Point(150, 80)
        Me.L_01_0.Name = "L_01_0"
        Me.L_01_0.Size = New System.Drawing.Size(46, 16)
        Me.L_01_0.TabIndex = 3
        Me.L_01_0.Text = "0.000"
        Me.L_01_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_01_1
        '
        Me.L_01_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_01_1.Location = New System.Drawing.Point(150, 100)
        Me.L_01_1.Name = "L_01_1"
        Me.L_01_1.Size = New System.Drawing.Size(46, 16)
        Me.L_01_1.TabIndex = 4
        Me.L_01_1.Text = "2.000"
        Me.L_01_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_01_2
        '
        Me.L_01_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_01_2.Location = New System.Drawing.Point(150, 120)
        Me.L_01_2.Name = "L_01_2"
        Me.L_01_2.Size = New System.Drawing.Size(46, 16)
        Me.L_01_2.TabIndex = 5
        Me.L_01_2.Text = "4.000"
        Me.L_01_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_01_3
        '
        Me.L_01_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_01_3.Location = New System.Drawing.Point(150, 140)
        Me.L_01_3.Name = "L_01_3"
        Me.L_01_3.Size = New System.Drawing.Size(46, 16)
        Me.L_01_3.TabIndex = 6
        Me.L_01_3.Text = "6.000"
        Me.L_01_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_01_4
        '
        Me.L_01_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_01_4.Location = New System.Drawing.Point(150, 160)
        Me.L_01_4.Name = "L_01_4"
        Me.L_01_4.Size = New System.Drawing.Size(46, 16)
        Me.L_01_4.TabIndex = 7
        Me.L_01_4.Text = "8.000"
        Me.L_01_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_01_5
        '
        Me.L_01_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_01_5.Location = New System.Drawing.Point(150, 180)
        Me.L_01_5.Name = "L_01_5"
        Me.L_01_5.Size = New System.Drawing.Size(46, 16)
        Me.L_01_5.TabIndex = 8
        Me.L_01_5.Text = "10.000"
        Me.L_01_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP01
        '
        Me.L_TP01.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP01.Location = New System.Drawing.Point(150, 40)
        Me.L_TP01.Name = "L_TP01"
        Me.L_TP01.Size = New System.Drawing.Size(46, 16)
        Me.L_TP01.TabIndex = 9
        Me.L_TP01.Text = "--/--"
        Me.L_TP01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL01
        '
        Me.L_CPL01.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL01.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.L_CPL01.Location = New System.Drawing.Point(150, 100)
        Me.L_CPL01.Name = "L_CPL01"
        Me.L_CPL01.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL01.TabIndex = 10
        Me.L_CPL01.Text = "2.000"
        Me.L_CPL01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL02
        '
        Me.L_CPL02.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL02.Location = New System.Drawing.Point(200, 100)
        Me.L_CPL02.Name = "L_CPL02"
        Me.L_CPL02.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL02.TabIndex = 21
        Me.L_CPL02.Text = "2.000"
        Me.L_CPL02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP02
        '
        Me.L_TP02.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP02.Location = New System.Drawing.Point(200, 40)
        Me.L_TP02.Name = "L_TP02"
        Me.L_TP02.Size = New System.Drawing.Size(46, 16)
        Me.L_TP02.TabIndex = 20
        Me.L_TP02.Text = "--/--"
        Me.L_TP02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_02_5
        '
        Me.L_02_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_02_5.Location = New System.Drawing.Point(200, 180)
        Me.L_02_5.Name = "L_02_5"
        Me.L_02_5.Size = New System.Drawing.Size(46, 16)
        Me.L_02_5.TabIndex = 19
        Me.L_02_5.Text = "10.000"
        Me.L_02_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_02_4
        '
        Me.L_02_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_02_4.Location = New System.Drawing.Point(200, 160)
        Me.L_02_4.Name = "L_02_4"
        Me.L_02_4.Size = New System.Drawing.Size(46, 16)
        Me.L_02_4.TabIndex = 18
        Me.L_02_4.Text = "8.000"
        Me.L_02_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_02_3
        '
        Me.L_02_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_02_3.Location = New System.Drawing.Point(200, 140)
        Me.L_02_3.Name = "L_02_3"
        Me.L_02_3.Size = New System.Drawing.Size(46, 16)
        Me.L_02_3.TabIndex = 17
        Me.L_02_3.Text = "6.000"
        Me.L_02_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_02_2
        '
        Me.L_02_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_02_2.Location = New System.Drawing.Point(200, 120)
        Me.L_02_2.Name = "L_02_2"
        Me.L_02_2.Size = New System.Drawing.Size(46, 16)
        Me.L_02_2.TabIndex = 16
        Me.L_02_2.Text = "4.000"
        Me.L_02_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_02_1
        '
        Me.L_02_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_02_1.Location = New System.Drawing.Point(200, 100)
        Me.L_02_1.Name = "L_02_1"
        Me.L_02_1.Size = New System.Drawing.Size(46, 16)
        Me.L_02_1.TabIndex = 15
        Me.L_02_1.Text = "2.000"
        Me.L_02_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_02_0
        '
        Me.L_02_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_02_0.Location = New System.Drawing.Point(200, 80)
        Me.L_02_0.Name = "L_02_0"
        Me.L_02_0.Size = New System.Drawing.Size(46, 16)
        Me.L_02_0.TabIndex = 14
        Me.L_02_0.Text = "0.000"
        Me.L_02_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_02_Volt
        '
        Me.L_02_Volt.Location = New System.Drawing.Point(200, 40)
        Me.L_02_Volt.Name = "L_02_Volt"
        Me.L_02_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_02_Volt.TabIndex = 13
        Me.L_02_Volt.Text = "-.---"
        Me.L_02_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_02_CP
        '
        Me.L_02_CP.Location = New System.Drawing.Point(200, 20)
        Me.L_02_CP.Name = "L_02_CP"
        Me.L_02_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_02_CP.TabIndex = 12
        Me.L_02_CP.Text = "-.--"
        Me.L_02_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL03
        '
        Me.L_CPL03.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL03.Location = New System.Drawing.Point(250, 100)
        Me.L_CPL03.Name = "L_CPL03"
        Me.L_CPL03.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL03.TabIndex = 32
        Me.L_CPL03.Text = "2.000"
        Me.L_CPL03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP03
        '
        Me.L_TP03.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP03.Location = New System.Drawing.Point(250, 40)
        Me.L_TP03.Name = "L_TP03"
        Me.L_TP03.Size = New System.Drawing.Size(46, 16)
        Me.L_TP03.TabIndex = 31
        Me.L_TP03.Text = "--/--"
        Me.L_TP03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_03_5
        '
        Me.L_03_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_03_5.Location = New System.Drawing.Point(250, 180)
        Me.L_03_5.Name = "L_03_5"
        Me.L_03_5.Size = New System.Drawing.Size(46, 16)
        Me.L_03_5.TabIndex = 30
        Me.L_03_5.Text = "10.000"
        Me.L_03_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_03_4
        '
        Me.L_03_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_03_4.Location = New System.Drawing.Point(250, 160)
        Me.L_03_4.Name = "L_03_4"
        Me.L_03_4.Size = New System.Drawing.Size(46, 16)
        Me.L_03_4.TabIndex = 29
        Me.L_03_4.Text = "8.000"
        Me.L_03_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_03_3
        '
        Me.L_03_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_03_3.Location = New System.Drawing.Point(250, 140)
        Me.L_03_3.Name = "L_03_3"
        Me.L_03_3.Size = New System.Drawing.Size(46, 16)
        Me.L_03_3.TabIndex = 28
        Me.L_03_3.Text = "6.000"
        Me.L_03_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_03_2
        '
        Me.L_03_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_03_2.Location = New System.Drawing.Point(250, 120)
        Me.L_03_2.Name = "L_03_2"
        Me.L_03_2.Size = New System.Drawing.Size(46, 16)
        Me.L_03_2.TabIndex = 27
        Me.L_03_2.Text = "4.000"
        Me.L_03_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_03_1
        '
        Me.L_03_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_03_1.Location = New System.Drawing.Point(250, 100)
        Me.L_03_1.Name = "L_03_1"
        Me.L_03_1.Size = New System.Drawing.Size(46, 16)
        Me.L_03_1.TabIndex = 26
        Me.L_03_1.Text = "2.000"
        Me.L_03_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_03_0
        '
        Me.L_03_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_03_0.Location = New System.Drawing.Point(250, 80)
        Me.L_03_0.Name = "L_03_0"
        Me.L_03_0.Size = New System.Drawing.Size(46, 16)
        Me.L_03_0.TabIndex = 25
        Me.L_03_0.Text = "0.000"
        Me.L_03_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_03_Volt
        '
        Me.L_03_Volt.Location = New System.Drawing.Point(250, 40)
        Me.L_03_Volt.Name = "L_03_Volt"
        Me.L_03_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_03_Volt.TabIndex = 24
        Me.L_03_Volt.Text = "-.---"
        Me.L_03_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_03_CP
        '
        Me.L_03_CP.Location = New System.Drawing.Point(250, 20)
        Me.L_03_CP.Name = "L_03_CP"
        Me.L_03_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_03_CP.TabIndex = 23
        Me.L_03_CP.Text = "-.--"
        Me.L_03_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL04
        '
        Me.L_CPL04.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL04.Location = New System.Drawing.Point(300, 100)
        Me.L_CPL04.Name = "L_CPL04"
        Me.L_CPL04.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL04.TabIndex = 43
        Me.L_CPL04.Text = "2.000"
        Me.L_CPL04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP04
        '
        Me.L_TP04.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP04.Location = New System.Drawing.Point(300, 40)
        Me.L_TP04.Name = "L_TP04"
        Me.L_TP04.Size = New System.Drawing.Size(46, 16)
        Me.L_TP04.TabIndex = 42
        Me.L_TP04.Text = "--/--"
        Me.L_TP04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_04_5
        '
        Me.L_04_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_04_5.Location = New System.Drawing.Point(300, 180)
        Me.L_04_5.Name = "L_04_5"
        Me.L_04_5.Size = New System.Drawing.Size(46, 16)
        Me.L_04_5.TabIndex = 41
        Me.L_04_5.Text = "10.000"
        Me.L_04_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_04_4
        '
        Me.L_04_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_04_4.Location = New System.Drawing.Point(300, 160)
        Me.L_04_4.Name = "L_04_4"
        Me.L_04_4.Size = New System.Drawing.Size(46, 16)
        Me.L_04_4.TabIndex = 40
        Me.L_04_4.Text = "8.000"
        Me.L_04_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_04_3
        '
        Me.L_04_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_04_3.Location = New System.Drawing.Point(300, 140)
        Me.L_04_3.Name = "L_04_3"
        Me.L_04_3.Size = New System.Drawing.Size(46, 16)
        Me.L_04_3.TabIndex = 39
        Me.L_04_3.Text = "6.000"
        Me.L_04_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_04_2
        '
        Me.L_04_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_04_2.Location = New System.Drawing.Point(300, 120)
        Me.L_04_2.Name = "L_04_2"
        Me.L_04_2.Size = New System.Drawing.Size(46, 16)
        Me.L_04_2.TabIndex = 38
        Me.L_04_2.Text = "4.000"
        Me.L_04_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_04_1
        '
        Me.L_04_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_04_1.Location = New System.Drawing.Point(300, 100)
        Me.L_04_1.Name = "L_04_1"
        Me.L_04_1.Size = New System.Drawing.Size(46, 16)
        Me.L_04_1.TabIndex = 37
        Me.L_04_1.Text = "2.000"
        Me.L_04_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_04_0
        '
        Me.L_04_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_04_0.Location = New System.Drawing.Point(300, 80)
        Me.L_04_0.Name = "L_04_0"
        Me.L_04_0.Size = New System.Drawing.Size(46, 16)
        Me.L_04_0.TabIndex = 36
        Me.L_04_0.Text = "0.000"
        Me.L_04_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_04_Volt
        '
        Me.L_04_Volt.Location = New System.Drawing.Point(300, 40)
        Me.L_04_Volt.Name = "L_04_Volt"
        Me.L_04_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_04_Volt.TabIndex = 35
        Me.L_04_Volt.Text = "-.---"
        Me.L_04_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_04_CP
        '
        Me.L_04_CP.Location = New System.Drawing.Point(300, 20)
        Me.L_04_CP.Name = "L_04_CP"
        Me.L_04_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_04_CP.TabIndex = 34
        Me.L_04_CP.Text = "-.--"
        Me.L_04_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL05
        '
        Me.L_CPL05.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL05.Location = New System.Drawing.Point(350, 100)
        Me.L_CPL05.Name = "L_CPL05"
        Me.L_CPL05.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL05.TabIndex = 54
        Me.L_CPL05.Text = "2.000"
        Me.L_CPL05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP05
        '
        Me.L_TP05.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP05.Location = New System.Drawing.Point(350, 40)
        Me.L_TP05.Name = "L_TP05"
        Me.L_TP05.Size = New System.Drawing.Size(46, 16)
        Me.L_TP05.TabIndex = 53
        Me.L_TP05.Text = "--/--"
        Me.L_TP05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_05_5
        '
        Me.L_05_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_05_5.Location = New System.Drawing.Point(350, 180)
        Me.L_05_5.Name = "L_05_5"
        Me.L_05_5.Size = New System.Drawing.Size(46, 16)
        Me.L_05_5.TabIndex = 52
        Me.L_05_5.Text = "10.000"
        Me.L_05_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_05_4
        '
        Me.L_05_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_05_4.Location = New System.Drawing.Point(350, 160)
        Me.L_05_4.Name = "L_05_4"
        Me.L_05_4.Size = New System.Drawing.Size(46, 16)
        Me.L_05_4.TabIndex = 51
        Me.L_05_4.Text = "8.000"
        Me.L_05_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_05_3
        '
        Me.L_05_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_05_3.Location = New System.Drawing.Point(350, 140)
        Me.L_05_3.Name = "L_05_3"
        Me.L_05_3.Size = New System.Drawing.Size(46, 16)
        Me.L_05_3.TabIndex = 50
        Me.L_05_3.Text = "6.000"
        Me.L_05_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_05_2
        '
        Me.L_05_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_05_2.Location = New System.Drawing.Point(350, 120)
        Me.L_05_2.Name = "L_05_2"
        Me.L_05_2.Size = New System.Drawing.Size(46, 16)
        Me.L_05_2.TabIndex = 49
        Me.L_05_2.Text = "4.000"
        Me.L_05_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_05_1
        '
        Me.L_05_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_05_1.Location = New System.Drawing.Point(350, 100)
        Me.L_05_1.Name = "L_05_1"
        Me.L_05_1.Size = New System.Drawing.Size(46, 16)
        Me.L_05_1.TabIndex = 48
        Me.L_05_1.Text = "2.000"
        Me.L_05_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_05_0
        '
        Me.L_05_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_05_0.Location = New System.Drawing.Point(350, 80)
        Me.L_05_0.Name = "L_05_0"
        Me.L_05_0.Size = New System.Drawing.Size(46, 16)
        Me.L_05_0.TabIndex = 47
        Me.L_05_0.Text = "0.000"
        Me.L_05_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_05_Volt
        '
        Me.L_05_Volt.Location = New System.Drawing.Point(350, 40)
        Me.L_05_Volt.Name = "L_05_Volt"
        Me.L_05_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_05_Volt.TabIndex = 46
        Me.L_05_Volt.Text = "-.---"
        Me.L_05_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_05_CP
        '
        Me.L_05_CP.Location = New System.Drawing.Point(350, 20)
        Me.L_05_CP.Name = "L_05_CP"
        Me.L_05_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_05_CP.TabIndex = 45
        Me.L_05_CP.Text = "-.--"
        Me.L_05_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL06
        '
        Me.L_CPL06.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL06.Location = New System.Drawing.Point(400, 100)
        Me.L_CPL06.Name = "L_CPL06"
        Me.L_CPL06.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL06.TabIndex = 65
        Me.L_CPL06.Text = "2.000"
        Me.L_CPL06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP06
        '
        Me.L_TP06.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP06.Location = New System.Drawing.Point(400, 40)
        Me.L_TP06.Name = "L_TP06"
        Me.L_TP06.Size = New System.Drawing.Size(46, 16)
        Me.L_TP06.TabIndex = 64
        Me.L_TP06.Text = "--/--"
        Me.L_TP06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_06_5
        '
        Me.L_06_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_06_5.Location = New System.Drawing.Point(400, 180)
        Me.L_06_5.Name = "L_06_5"
        Me.L_06_5.Size = New System.Drawing.Size(46, 16)
        Me.L_06_5.TabIndex = 63
        Me.L_06_5.Text = "10.000"
        Me.L_06_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_06_4
        '
        Me.L_06_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_06_4.Location = New System.Drawing.Point(400, 160)
        Me.L_06_4.Name = "L_06_4"
        Me.L_06_4.Size = New System.Drawing.Size(46, 16)
        Me.L_06_4.TabIndex = 62
        Me.L_06_4.Text = "8.000"
        Me.L_06_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_06_3
        '
        Me.L_06_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_06_3.Location = New System.Drawing.Point(400, 140)
        Me.L_06_3.Name = "L_06_3"
        Me.L_06_3.Size = New System.Drawing.Size(46, 16)
        Me.L_06_3.TabIndex = 61
        Me.L_06_3.Text = "6.000"
        Me.L_06_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_06_2
        '
        Me.L_06_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_06_2.Location = New System.Drawing.Point(400, 120)
        Me.L_06_2.Name = "L_06_2"
        Me.L_06_2.Size = New System.Drawing.Size(46, 16)
        Me.L_06_2.TabIndex = 60
        Me.L_06_2.Text = "4.000"
        Me.L_06_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_06_1
        '
        Me.L_06_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_06_1.Location = New System.Drawing.Point(400, 100)
        Me.L_06_1.Name = "L_06_1"
        Me.L_06_1.Size = New System.Drawing.Size(46, 16)
        Me.L_06_1.TabIndex = 59
        Me.L_06_1.Text = "2.000"
        Me.L_06_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_06_0
        '
        Me.L_06_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_06_0.Location = New System.Drawing.Point(400, 80)
        Me.L_06_0.Name = "L_06_0"
        Me.L_06_0.Size = New System.Drawing.Size(46, 16)
        Me.L_06_0.TabIndex = 58
        Me.L_06_0.Text = "0.000"
        Me.L_06_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_06_Volt
        '
        Me.L_06_Volt.Location = New System.Drawing.Point(400, 40)
        Me.L_06_Volt.Name = "L_06_Volt"
        Me.L_06_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_06_Volt.TabIndex = 57
        Me.L_06_Volt.Text = "-.---"
        Me.L_06_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_06_CP
        '
        Me.L_06_CP.Location = New System.Drawing.Point(400, 20)
        Me.L_06_CP.Name = "L_06_CP"
        Me.L_06_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_06_CP.TabIndex = 56
        Me.L_06_CP.Text = "-.--"
        Me.L_06_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL07
        '
        Me.L_CPL07.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL07.Location = New System.Drawing.Point(450, 100)
        Me.L_CPL07.Name = "L_CPL07"
        Me.L_CPL07.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL07.TabIndex = 76
        Me.L_CPL07.Text = "2.000"
        Me.L_CPL07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP07
        '
        Me.L_TP07.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP07.Location = New System.Drawing.Point(450, 40)
        Me.L_TP07.Name = "L_TP07"
        Me.L_TP07.Size = New System.Drawing.Size(46, 16)
        Me.L_TP07.TabIndex = 75
        Me.L_TP07.Text = "--/--"
        Me.L_TP07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_07_5
        '
        Me.L_07_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_07_5.Location = New System.Drawing.Point(450, 180)
        Me.L_07_5.Name = "L_07_5"
        Me.L_07_5.Size = New System.Drawing.Size(46, 16)
        Me.L_07_5.TabIndex = 74
        Me.L_07_5.Text = "10.000"
        Me.L_07_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_07_4
        '
        Me.L_07_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_07_4.Location = New System.Drawing.Point(450, 160)
        Me.L_07_4.Name = "L_07_4"
        Me.L_07_4.Size = New System.Drawing.Size(46, 16)
        Me.L_07_4.TabIndex = 73
        Me.L_07_4.Text = "8.000"
        Me.L_07_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_07_3
        '
        Me.L_07_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_07_3.Location = New System.Drawing.Point(450, 140)
        Me.L_07_3.Name = "L_07_3"
        Me.L_07_3.Size = New System.Drawing.Size(46, 16)
        Me.L_07_3.TabIndex = 72
        Me.L_07_3.Text = "6.000"
        Me.L_07_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_07_2
        '
        Me.L_07_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_07_2.Location = New System.Drawing.Point(450, 120)
        Me.L_07_2.Name = "L_07_2"
        Me.L_07_2.Size = New System.Drawing.Size(46, 16)
        Me.L_07_2.TabIndex = 71
        Me.L_07_2.Text = "4.000"
        Me.L_07_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_07_1
        '
        Me.L_07_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_07_1.Location = New System.Drawing.Point(450, 100)
        Me.L_07_1.Name = "L_07_1"
        Me.L_07_1.Size = New System.Drawing.Size(46, 16)
        Me.L_07_1.TabIndex = 70
        Me.L_07_1.Text = "2.000"
        Me.L_07_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_07_0
        '
        Me.L_07_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_07_0.Location = New System.Drawing.Point(450, 80)
        Me.L_07_0.Name = "L_07_0"
        Me.L_07_0.Size = New System.Drawing.Size(46, 16)
        Me.L_07_0.TabIndex = 69
        Me.L_07_0.Text = "0.000"
        Me.L_07_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_07_Volt
        '
        Me.L_07_Volt.Location = New System.Drawing.Point(450, 40)
        Me.L_07_Volt.Name = "L_07_Volt"
        Me.L_07_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_07_Volt.TabIndex = 68
        Me.L_07_Volt.Text = "-.---"
        Me.L_07_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_07_CP
        '
        Me.L_07_CP.Location = New System.Drawing.Point(450, 20)
        Me.L_07_CP.Name = "L_07_CP"
        Me.L_07_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_07_CP.TabIndex = 67
        Me.L_07_CP.Text = "-.--"
        Me.L_07_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL08
        '
        Me.L_CPL08.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL08.Location = New System.Drawing.Point(500, 100)
        Me.L_CPL08.Name = "L_CPL08"
        Me.L_CPL08.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL08.TabIndex = 87
        Me.L_CPL08.Text = "2.000"
        Me.L_CPL08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP08
        '
        Me.L_TP08.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP08.Location = New System.Drawing.Point(500, 40)
        Me.L_TP08.Name = "L_TP08"
        Me.L_TP08.Size = New System.Drawing.Size(46, 16)
        Me.L_TP08.TabIndex = 86
        Me.L_TP08.Text = "--/--"
        Me.L_TP08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_08_5
        '
        Me.L_08_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_08_5.Location = New System.Drawing.Point(500, 180)
        Me.L_08_5.Name = "L_08_5"
        Me.L_08_5.Size = New System.Drawing.Size(46, 16)
        Me.L_08_5.TabIndex = 85
        Me.L_08_5.Text = "10.000"
        Me.L_08_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_08_4
        '
        Me.L_08_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_08_4.Location = New System.Drawing.Point(500, 160)
        Me.L_08_4.Name = "L_08_4"
        Me.L_08_4.Size = New System.Drawing.Size(46, 16)
        Me.L_08_4.TabIndex = 84
        Me.L_08_4.Text = "8.000"
        Me.L_08_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_08_3
        '
        Me.L_08_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_08_3.Location = New System.Drawing.Point(500, 140)
        Me.L_08_3.Name = "L_08_3"
        Me.L_08_3.Size = New System.Drawing.Size(46, 16)
        Me.L_08_3.TabIndex = 83
        Me.L_08_3.Text = "6.000"
        Me.L_08_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_08_2
        '
        Me.L_08_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_08_2.Location = New System.Drawing.Point(500, 120)
        Me.L_08_2.Name = "L_08_2"
        Me.L_08_2.Size = New System.Drawing.Size(46, 16)
        Me.L_08_2.TabIndex = 82
        Me.L_08_2.Text = "4.000"
        Me.L_08_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_08_1
        '
        Me.L_08_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_08_1.Location = New System.Drawing.Point(500, 100)
        Me.L_08_1.Name = "L_08_1"
        Me.L_08_1.Size = New System.Drawing.Size(46, 16)
        Me.L_08_1.TabIndex = 81
        Me.L_08_1.Text = "2.000"
        Me.L_08_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_08_0
        '
        Me.L_08_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_08_0.Location = New System.Drawing.Point(500, 80)
        Me.L_08_0.Name = "L_08_0"
        Me.L_08_0.Size = New System.Drawing.Size(46, 16)
        Me.L_08_0.TabIndex = 80
        Me.L_08_0.Text = "0.000"
        Me.L_08_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_08_Volt
        '
        Me.L_08_Volt.Location = New System.Drawing.Point(500, 40)
        Me.L_08_Volt.Name = "L_08_Volt"
        Me.L_08_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_08_Volt.TabIndex = 79
        Me.L_08_Volt.Text = "-.---"
        Me.L_08_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_08_CP
        '
        Me.L_08_CP.Location = New System.Drawing.Point(500, 20)
        Me.L_08_CP.Name = "L_08_CP"
        Me.L_08_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_08_CP.TabIndex = 78
        Me.L_08_CP.Text = "-.--"
        Me.L_08_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL09
        '
        Me.L_CPL09.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL09.Location = New System.Drawing.Point(550, 100)
        Me.L_CPL09.Name = "L_CPL09"
        Me.L_CPL09.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL09.TabIndex = 98
        Me.L_CPL09.Text = "2.000"
        Me.L_CPL09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP09
        '
        Me.L_TP09.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP09.Location = New System.Drawing.Point(550, 40)
        Me.L_TP09.Name = "L_TP09"
        Me.L_TP09.Size = New System.Drawing.Size(46, 16)
        Me.L_TP09.TabIndex = 97
        Me.L_TP09.Text = "--/--"
        Me.L_TP09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_09_5
        '
        Me.L_09_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_09_5.Location = New System.Drawing.Point(550, 180)
        Me.L_09_5.Name = "L_09_5"
        Me.L_09_5.Size = New System.Drawing.Size(46, 16)
        Me.L_09_5.TabIndex = 96
        Me.L_09_5.Text = "10.000"
        Me.L_09_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_09_4
        '
        Me.L_09_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_09_4.Location = New System.Drawing.Point(550, 160)
        Me.L_09_4.Name = "L_09_4"
        Me.L_09_4.Size = New System.Drawing.Size(46, 16)
        Me.L_09_4.TabIndex = 95
        Me.L_09_4.Text = "8.000"
        Me.L_09_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_09_3
        '
        Me.L_09_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_09_3.Location = New System.Drawing.Point(550, 140)
        Me.L_09_3.Name = "L_09_3"
        Me.L_09_3.Size = New System.Drawing.Size(46, 16)
        Me.L_09_3.TabIndex = 94
        Me.L_09_3.Text = "6.000"
        Me.L_09_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_09_2
        '
        Me.L_09_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_09_2.Location = New System.Drawing.Point(550, 120)
        Me.L_09_2.Name = "L_09_2"
        Me.L_09_2.Size = New System.Drawing.Size(46, 16)
        Me.L_09_2.TabIndex = 93
        Me.L_09_2.Text = "4.000"
        Me.L_09_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_09_1
        '
        Me.L_09_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_09_1.Location = New System.Drawing.Point(550, 100)
        Me.L_09_1.Name = "L_09_1"
        Me.L_09_1.Size = New System.Drawing.Size(46, 16)
        Me.L_09_1.TabIndex = 92
        Me.L_09_1.Text = "2.000"
        Me.L_09_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_09_0
        '
        Me.L_09_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_09_0.Location = New System.Drawing.Point(550, 80)
        Me.L_09_0.Name = "L_09_0"
        Me.L_09_0.Size = New System.Drawing.Size(46, 16)
        Me.L_09_0.TabIndex = 91
        Me.L_09_0.Text = "0.000"
        Me.L_09_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_09_Volt
        '
        Me.L_09_Volt.Location = New System.Drawing.Point(550, 40)
        Me.L_09_Volt.Name = "L_09_Volt"
        Me.L_09_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_09_Volt.TabIndex = 90
        Me.L_09_Volt.Text = "-.---"
        Me.L_09_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_09_CP
        '
        Me.L_09_CP.Location = New System.Drawing.Point(550, 20)
        Me.L_09_CP.Name = "L_09_CP"
        Me.L_09_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_09_CP.TabIndex = 89
        Me.L_09_CP.Text = "-.--"
        Me.L_09_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL10
        '
        Me.L_CPL10.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL10.Location = New System.Drawing.Point(601, 100)
        Me.L_CPL10.Name = "L_CPL10"
        Me.L_CPL10.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL10.TabIndex = 109
        Me.L_CPL10.Text = "2.000"
        Me.L_CPL10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP10
        '
        Me.L_TP10.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP10.Location = New System.Drawing.Point(600, 40)
        Me.L_TP10.Name = "L_TP10"
        Me.L_TP10.Size = New System.Drawing.Size(46, 16)
        Me.L_TP10.TabIndex = 108
        Me.L_TP10.Text = "--/--"
        Me.L_TP10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_10_5
        '
        Me.L_10_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_10_5.Location = New System.Drawing.Point(600, 180)
        Me.L_10_5.Name = "L_10_5"
        Me.L_10_5.Size = New System.Drawing.Size(46, 16)
        Me.L_10_5.TabIndex = 107
        Me.L_10_5.Text = "10.000"
        Me.L_10_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_10_4
        '
        Me.L_10_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_10_4.Location = New System.Drawing.Point(600, 160)
        Me.L_10_4.Name = "L_10_4"
        Me.L_10_4.Size = New System.Drawing.Size(46, 16)
        Me.L_10_4.TabIndex = 106
        Me.L_10_4.Text = "8.000"
        Me.L_10_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_10_3
        '
        Me.L_10_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_10_3.Location = New System.Drawing.Point(600, 140)
        Me.L_10_3.Name = "L_10_3"
        Me.L_10_3.Size = New System.Drawing.Size(46, 16)
        Me.L_10_3.TabIndex = 105
        Me.L_10_3.Text = "6.000"
        Me.L_10_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_10_2
        '
        Me.L_10_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_10_2.Location = New System.Drawing.Point(600, 120)
        Me.L_10_2.Name = "L_10_2"
        Me.L_10_2.Size = New System.Drawing.Size(46, 16)
        Me.L_10_2.TabIndex = 104
        Me.L_10_2.Text = "4.000"
        Me.L_10_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_10_1
        '
        Me.L_10_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_10_1.Location = New System.Drawing.Point(600, 100)
        Me.L_10_1.Name = "L_10_1"
        Me.L_10_1.Size = New System.Drawing.Size(46, 16)
        Me.L_10_1.TabIndex = 103
        Me.L_10_1.Text = "2.000"
        Me.L_10_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_10_0
        '
        Me.L_10_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_10_0.Location = New System.Drawing.Point(600, 80)
        Me.L_10_0.Name = "L_10_0"
        Me.L_10_0.Size = New System.Drawing.Size(46, 16)
        Me.L_10_0.TabIndex = 102
        Me.L_10_0.Text = "0.000"
        Me.L_10_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_10_Volt
        '
        Me.L_10_Volt.Location = New System.Drawing.Point(600, 40)
        Me.L_10_Volt.Name = "L_10_Volt"
        Me.L_10_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_10_Volt.TabIndex = 101
        Me.L_10_Volt.Text = "-.---"
        Me.L_10_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_10_CP
        '
        Me.L_10_CP.Location = New System.Drawing.Point(600, 20)
        Me.L_10_CP.Name = "L_10_CP"
        Me.L_10_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_10_CP.TabIndex = 100
        Me.L_10_CP.Text = "-.--"
        Me.L_10_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL11
        '
        Me.L_CPL11.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL11.Location = New System.Drawing.Point(650, 100)
        Me.L_CPL11.Name = "L_CPL11"
        Me.L_CPL11.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL11.TabIndex = 120
        Me.L_CPL11.Text = "2.000"
        Me.L_CPL11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP11
        '
        Me.L_TP11.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP11.Location = New System.Drawing.Point(650, 40)
        Me.L_TP11.Name = "L_TP11"
        Me.L_TP11.Size = New System.Drawing.Size(46, 16)
        Me.L_TP11.TabIndex = 119
        Me.L_TP11.Text = "--/--"
        Me.L_TP11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_11_5
        '
        Me.L_11_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_11_5.Location = New System.Drawing.Point(650, 180)
        Me.L_11_5.Name = "L_11_5"
        Me.L_11_5.Size = New System.Drawing.Size(46, 16)
        Me.L_11_5.TabIndex = 118
        Me.L_11_5.Text = "10.000"
        Me.L_11_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_11_4
        '
        Me.L_11_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_11_4.Location = New System.Drawing.Point(650, 160)
        Me.L_11_4.Name = "L_11_4"
        Me.L_11_4.Size = New System.Drawing.Size(46, 16)
        Me.L_11_4.TabIndex = 117
        Me.L_11_4.Text = "8.000"
        Me.L_11_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_11_3
        '
        Me.L_11_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_11_3.Location = New System.Drawing.Point(650, 140)
        Me.L_11_3.Name = "L_11_3"
        Me.L_11_3.Size = New System.Drawing.Size(46, 16)
        Me.L_11_3.TabIndex = 116
        Me.L_11_3.Text = "6.000"
        Me.L_11_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_11_2
        '
        Me.L_11_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_11_2.Location = New System.Drawing.Point(650, 120)
        Me.L_11_2.Name = "L_11_2"
        Me.L_11_2.Size = New System.Drawing.Size(46, 16)
        Me.L_11_2.TabIndex = 115
        Me.L_11_2.Text = "4.000"
        Me.L_11_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_11_1
        '
        Me.L_11_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_11_1.Location = New System.Drawing.Point(650, 100)
        Me.L_11_1.Name = "L_11_1"
        Me.L_11_1.Size = New System.Drawing.Size(46, 16)
        Me.L_11_1.TabIndex = 114
        Me.L_11_1.Text = "2.000"
        Me.L_11_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_11_0
        '
        Me.L_11_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_11_0.Location = New System.Drawing.Point(650, 80)
        Me.L_11_0.Name = "L_11_0"
        Me.L_11_0.Size = New System.Drawing.Size(46, 16)
        Me.L_11_0.TabIndex = 113
        Me.L_11_0.Text = "0.000"
        Me.L_11_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_11_Volt
        '
        Me.L_11_Volt.Location = New System.Drawing.Point(650, 40)
        Me.L_11_Volt.Name = "L_11_Volt"
        Me.L_11_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_11_Volt.TabIndex = 112
        Me.L_11_Volt.Text = "-.---"
        Me.L_11_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_11_CP
        '
        Me.L_11_CP.Location = New System.Drawing.Point(650, 20)
        Me.L_11_CP.Name = "L_11_CP"
        Me.L_11_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_11_CP.TabIndex = 111
        Me.L_11_CP.Text = "-.--"
        Me.L_11_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_CPL12
        '
        Me.L_CPL12.BackColor = System.Drawing.SystemColors.Control
        Me.L_CPL12.Location = New System.Drawing.Point(700, 100)
        Me.L_CPL12.Name = "L_CPL12"
        Me.L_CPL12.Size = New System.Drawing.Size(46, 16)
        Me.L_CPL12.TabIndex = 131
        Me.L_CPL12.Text = "2.000"
        Me.L_CPL12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_TP12
        '
        Me.L_TP12.BackColor = System.Drawing.SystemColors.Control
        Me.L_TP12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_TP12.Location = New System.Drawing.Point(700, 40)
        Me.L_TP12.Name = "L_TP12"
        Me.L_TP12.Size = New System.Drawing.Size(46, 16)
        Me.L_TP12.TabIndex = 130
        Me.L_TP12.Text = "--/--"
        Me.L_TP12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_12_5
        '
        Me.L_12_5.BackColor = System.Drawing.SystemColors.Control
        Me.L_12_5.Location = New System.Drawing.Point(700, 180)
        Me.L_12_5.Name = "L_12_5"
        Me.L_12_5.Size = New System.Drawing.Size(46, 16)
        Me.L_12_5.TabIndex = 129
        Me.L_12_5.Text = "10.000"
        Me.L_12_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_12_4
        '
        Me.L_12_4.BackColor = System.Drawing.SystemColors.Control
        Me.L_12_4.Location = New System.Drawing.Point(700, 160)
        Me.L_12_4.Name = "L_12_4"
        Me.L_12_4.Size = New System.Drawing.Size(46, 16)
        Me.L_12_4.TabIndex = 128
        Me.L_12_4.Text = "8.000"
        Me.L_12_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_12_3
        '
        Me.L_12_3.BackColor = System.Drawing.SystemColors.Control
        Me.L_12_3.Location = New System.Drawing.Point(700, 140)
        Me.L_12_3.Name = "L_12_3"
        Me.L_12_3.Size = New System.Drawing.Size(46, 16)
        Me.L_12_3.TabIndex = 127
        Me.L_12_3.Text = "6.000"
        Me.L_12_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_12_2
        '
        Me.L_12_2.BackColor = System.Drawing.SystemColors.Control
        Me.L_12_2.Location = New System.Drawing.Point(700, 120)
        Me.L_12_2.Name = "L_12_2"
        Me.L_12_2.Size = New System.Drawing.Size(46, 16)
        Me.L_12_2.TabIndex = 126
        Me.L_12_2.Text = "4.000"
        Me.L_12_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_12_1
        '
        Me.L_12_1.BackColor = System.Drawing.SystemColors.Control
        Me.L_12_1.Location = New System.Drawing.Point(700, 100)
        Me.L_12_1.Name = "L_12_1"
        Me.L_12_1.Size = New System.Drawing.Size(46, 16)
        Me.L_12_1.TabIndex = 125
        Me.L_12_1.Text = "2.000"
        Me.L_12_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_12_0
        '
        Me.L_12_0.BackColor = System.Drawing.SystemColors.Control
        Me.L_12_0.Location = New System.Drawing.Point(700, 80)
        Me.L_12_0.Name = "L_12_0"
        Me.L_12_0.Size = New System.Drawing.Size(46, 16)
        Me.L_12_0.TabIndex = 124
        Me.L_12_0.Text = "0.000"
        Me.L_12_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_12_Volt
        '
        Me.L_12_Volt.Location = New System.Drawing.Point(700, 40)
        Me.L_12_Volt.Name = "L_12_Volt"
        Me.L_12_Volt.Size = New System.Drawing.Size(46, 16)
        Me.L_12_Volt.TabIndex = 123
        Me.L_12_Volt.Text = "-.---"
        Me.L_12_Volt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_12_CP
        '
        Me.L_12_CP.Location = New System.Drawing.Point(700, 20)
        Me.L_12_CP.Name = "L_12_CP"
        Me.L_12_CP.Size = New System.Drawing.Size(46, 16)
        Me.L_12_CP.TabIndex = 122
        Me.L_12_CP.Text = "-.--"
        Me.L_12_CP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'B_CalPr
        '
        Me.B_CalPr.Location = New System.Drawing.Point(753, 20)
        Me.B_CalPr.Name = "B_CalPr"
        Me.B_CalPr.Size = New System.Drawing.Size(130, 176)
        Me.B_CalPr.TabIndex = 132
        Me.B_CalPr.Text = "calibrate pressure of highlight field" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(give pressure to a" & _
            "ny head you want to calibrate and observe the correspondenting highlight of the f" & _
            "ield)"
        Me.B_CalPr.UseVisualStyleBackColor = True
        '
        'B_CalVo
        '
        Me.B_CalVo.Location = New System.Drawing.Point(753, 20)
        Me.B_CalVo.Name = "B_CalVo"
        Me.B_CalVo.Size = New System.Drawing.Size(130, 160)
        Me.B_CalVo.TabIndex = 133
        Me.B_CalVo.Text = "no sensor signal"
        Me.B_CalVo.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.SystemColors.Control
        Me.Label133.Location = New System.Drawing.Point(10, 100)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(136, 16)
        Me.Label133.TabIndex = 143
        Me.Label133.Text = "calibrated [pulse / liter]"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.SystemColors.Control
        Me.Label134.Location = New System.Drawing.Point(10, 40)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(136, 16)
        Me.Label134.TabIndex = 142
        Me.Label134.Text = "Takt/Pause last10l [%]"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.SystemColors.Control
        Me.Label135.Location = New System.Drawing.Point(60, 180)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(86, 16)
        Me.Label135.TabIndex = 141
        Me.Label135.Text = "kPA = [points]"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.C1SuperTooltip1.SetToolTip(Me.Label135, "This reading will take as 100% of sensor load")
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.SystemColors.Control
        Me.Label136.Location = New System.Drawing.Point(60, 160)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(86, 16)
        Me.Label136.TabIndex = 140
        Me.Label136.Text = "kPA = [points]"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.C1SuperTooltip1.SetToolTip(Me.Label136, "This reading will take as 80% of sensor load")
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.SystemColors.Control
        Me.Label137.Location = New System.Drawing.Point(60, 140)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(86, 16)
        Me.Label137.TabIndex = 139
        Me.Label137.Text = "kPA = [points]"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.C1SuperTooltip1.SetToolTip(Me.Label137, "This reading will take as 60% of sensor load")
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.SystemColors.Control
        Me.Label138.Location = New System.Drawing.Point(60, 120)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(86, 16)
        Me.Label138.TabIndex = 138
        Me.Label138.Text = "kPA = [points]"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.C1SuperTooltip1.SetToolTip(Me.Label138, "This reading will take as 40% of sensor load")
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.SystemColors.Control
        Me.Label139.Location = New System.Drawing.Point(60, 100)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(86, 16)
        Me.Label139.TabIndex = 137
        Me.Label139.Text = "kPA = [points]"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.C1SuperTooltip1.SetToolTip(Me.Label139, "This reading will take as 20% of sensor load")
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.SystemColors.Control
        Me.Label140.Location = New System.Drawing.Point(60, 80)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(86, 16)
        Me.Label140.TabIndex = 136
        Me.Label140.Text = "kPA = [points]"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.C1SuperTooltip1.SetToolTip(Me.Label140, "This reading will take as 0% of sensor load")
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(10, 40)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(136, 16)
        Me.Label141.TabIndex = 135
        Me.Label141.Text = "measured [points]"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.C1SuperTooltip1.SetToolTip(Me.Label141, "This is no voltage, only readings simmular to voltage")
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(10, 20)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(136, 16)
        Me.Label142.TabIndex = 134
        Me.Label142.Text = "calculated pressure [kPA]"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.SystemColors.Control
        Me.Label143.Location = New System.Drawing.Point(10, 160)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(136, 16)
        Me.Label143.TabIndex = 146
        Me.Label143.Text = "Temperatur [°C]"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.SystemColors.Control
        Me.Label144.Location = New System.Drawing.Point(10, 140)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(136, 16)
        Me.Label144.TabIndex = 145
        Me.Label144.Text = "Local Elevation [meter]"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.SystemColors.Control
        Me.Label145.Location = New System.Drawing.Point(10, 120)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(136, 16)
        Me.Label145.TabIndex = 144
        Me.Label145.Text = "All Heads [liter / minute]"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NUD_CalSpeed
        '
        Me.NUD_CalSpeed.Location = New System.Drawing.Point(150, 120)
        Me.NUD_CalSpeed.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_CalSpeed.Name = "NUD_CalSpeed"
        Me.NUD_CalSpeed.Size = New System.Drawing.Size(50, 20)
        Me.NUD_CalSpeed.TabIndex = 147
        Me.NUD_CalSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_CalSpeed.Value = New Decimal(New Integer() {28, 0, 0, 0})
        '
        'NUD_Cal_Elevation
        '
        Me.NUD_Cal_Elevation.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUD_Cal_Elevation.Location = New System.Drawing.Point(150, 140)
        Me.NUD_Cal_Elevation.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.NUD_Cal_Elevation.Name = "NUD_Cal_Elevation"
        Me.NUD_Cal_Elevation.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Cal_Elevation.TabIndex = 148
        Me.NUD_Cal_Elevation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Cal_Elevation.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NUD_Cal_Temperatur
        '
        Me.NUD_Cal_Temperatur.DecimalPlaces = 1
        Me.NUD_Cal_Temperatur.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_Cal_Temperatur.Location = New System.Drawing.Point(150, 160)
        Me.NUD_Cal_Temperatur.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NUD_Cal_Temperatur.Name = "NUD_Cal_Temperatur"
        Me.NUD_Cal_Temperatur.Size = New System.Drawing.Size(50, 20)
        Me.NUD_Cal_Temperatur.TabIndex = 149
        Me.NUD_Cal_Temperatur.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Cal_Temperatur.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'L_EleCal_Observe
        '
        Me.L_EleCal_Observe.BackColor = System.Drawing.SystemColors.Control
        Me.L_EleCal_Observe.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_EleCal_Observe.Location = New System.Drawing.Point(204, 124)
        Me.L_EleCal_Observe.Name = "L_EleCal_Observe"
        Me.L_EleCal_Observe.Size = New System.Drawing.Size(548, 33)
        Me.L_EleCal_Observe.TabIndex = 151
        Me.L_EleCal_Observe.Text = "00.00%   Observe at your flowmeter: 00.0 [liter / minute]"
        Me.L_EleCal_Observe.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUD_SensorRange
        '
        Me.NUD_SensorRange.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUD_SensorRange.Location = New System.Drawing.Point(18, 178)
        Me.NUD_SensorRange.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUD_SensorRange.Name = "NUD_SensorRange"
        Me.NUD_SensorRange.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.NUD_SensorRange.Size = New System.Drawing.Size(40, 20)
        Me.NUD_SensorRange.TabIndex = 152
        Me.C1SuperTooltip1.SetToolTip(Me.NUD_SensorRange, "Maximun Sensor Load")
        Me.NUD_SensorRange.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'B_cancel
        '
        Me.B_cancel.Location = New System.Drawing.Point(3, 560)
        Me.B_cancel.Name = "B_cancel"
        Me.B_cancel.Size = New System.Drawing.Size(130, 25)
        Me.B_cancel.TabIndex = 153
        Me.B_cancel.Text = "cancel"
        Me.B_cancel.UseVisualStyleBackColor = True
        '
        'B_save_close
        '
        Me.B_save_close.Enabled = False
        Me.B_save_close.Location = New System.Drawing.Point(626, 560)
        Me.B_save_close.Name = "B_save_close"
        Me.B_save_close.Size = New System.Drawing.Size(260, 25)
        Me.B_save_close.TabIndex = 154
        Me.B_save_close.Text = "save new calibration file + close"
        Me.B_save_close.UseVisualStyleBackColor = True
        '
        'L_Sensor4
        '
        Me.L_Sensor4.BackColor = System.Drawing.SystemColors.Control
        Me.L_Sensor4.Location = New System.Drawing.Point(12, 160)
        Me.L_Sensor4.Name = "L_Sensor4"
        Me.L_Sensor4.Size = New System.Drawing.Size(46, 16)
        Me.L_Sensor4.TabIndex = 159
        Me.L_Sensor4.Text = "4"
        Me.L_Sensor4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Sensor3
        '
        Me.L_Sensor3.BackColor = System.Drawing.SystemColors.Control
        Me.L_Sensor3.Location = New System.Drawing.Point(12, 140)
        Me.L_Sensor3.Name = "L_Sensor3"
        Me.L_Sensor3.Size = New System.Drawing.Size(46, 16)
        Me.L_Sensor3.TabIndex = 158
        Me.L_Sensor3.Text = "3"
        Me.L_Sensor3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Sensor2
        '
        Me.L_Sensor2.BackColor = System.Drawing.SystemColors.Control
        Me.L_Sensor2.Location = New System.Drawing.Point(12, 120)
        Me.L_Sensor2.Name = "L_Sensor2"
        Me.L_Sensor2.Size = New System.Drawing.Size(46, 16)
        Me.L_Sensor2.TabIndex = 157
        Me.L_Sensor2.Text = "2"
        Me.L_Sensor2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Sensor1
        '
        Me.L_Sensor1.BackColor = System.Drawing.SystemColors.Control
        Me.L_Sensor1.Location = New System.Drawing.Point(12, 100)
        Me.L_Sensor1.Name = "L_Sensor1"
        Me.L_Sensor1.Size = New System.Drawing.Size(46, 16)
        Me.L_Sensor1.TabIndex = 156
        Me.L_Sensor1.Text = "1"
        Me.L_Sensor1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Sensor0
        '
        Me.L_Sensor0.BackColor = System.Drawing.SystemColors.Control
        Me.L_Sensor0.Location = New System.Drawing.Point(12, 80)
        Me.L_Sensor0.Name = "L_Sensor0"
        Me.L_Sensor0.Size = New System.Drawing.Size(46, 16)
        Me.L_Sensor0.TabIndex = 155
        Me.L_Sensor0.Text = "0"
        Me.L_Sensor0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TB_Description
        '
        Me.TB_Description.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Description.Location = New System.Drawing.Point(6, 19)
        Me.TB_Description.Multiline = True
        Me.TB_Description.Name = "TB_Description"
        Me.TB_Description.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TB_Description.Size = New System.Drawing.Size(741, 89)
        Me.TB_Description.TabIndex = 160
        Me.TB_Description.Text = "Place your describtions here"
        '
        'B_save_temp
        '
        Me.B_save_temp.Location = New System.Drawing.Point(753, 51)
        Me.B_save_temp.Name = "B_save_temp"
        Me.B_save_temp.Size = New System.Drawing.Size(130, 25)
        Me.B_save_temp.TabIndex = 162
        Me.B_save_temp.Text = "save template"
        Me.B_save_temp.UseVisualStyleBackColor = True
        '
        'B_load_temp
        '
        Me.B_load_temp.Location = New System.Drawing.Point(753, 18)
        Me.B_load_temp.Name = "B_load_temp"
        Me.B_load_temp.Size = New System.Drawing.Size(130, 25)
        Me.B_load_temp.TabIndex = 161
        Me.B_load_temp.Text = "load template"
        Me.B_load_temp.UseVisualStyleBackColor = True
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.AutoPopDelay = 20000
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'CB_cpfvc
        '
        Me.CB_cpfvc.AutoSize = True
        Me.CB_cpfvc.Location = New System.Drawing.Point(229, 160)
        Me.CB_cpfvc.Name = "CB_cpfvc"
        Me.CB_cpfvc.Size = New System.Drawing.Size(217, 17)
        Me.CB_cpfvc.TabIndex = 189
        Me.CB_cpfvc.Text = "consider volume and pressure correction"
        Me.C1SuperTooltip1.SetToolTip(Me.CB_cpfvc, "<b><u>checked means:</u></b><br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "calibrated = measured / ( 1+ calcu" & _
                "lated_pressure / 100 )<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "all in [liter / min]<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<b><u>un" & _
                "checked means:</u></b><br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "calibrated = measured")
        Me.CB_cpfvc.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(10, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 16)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = "Pressure Sensor zero set"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.C1SuperTooltip1.SetToolTip(Me.Label1, "Set it with a screwdriver into the green area")
        '
        'C1Gauge1
        '
        Me.C1Gauge1.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge1})
        Me.C1Gauge1.Location = New System.Drawing.Point(150, 60)
        Me.C1Gauge1.Name = "C1Gauge1"
        Me.C1Gauge1.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge1.TabIndex = 161
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge1, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge1.ViewTag = 638355348140863305
        Me.C1Gauge1.Visible = False
        '
        'C1LinearGauge1
        '
        Me.C1LinearGauge1.AxisLength = 1
        Me.C1LinearGauge1.AxisStart = 0
        Me.C1LinearGauge1.BaseFactor = 1
        Me.C1LinearGauge1.BaseOrigin = 0
        C1GaugeRange1.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange1.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange1.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange1.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange1.From = 0
        C1GaugeRange1.Location = 0
        C1GaugeRange1.Location2 = 0
        C1GaugeRange1.To = 20
        C1GaugeRange1.ViewTag = 741211674624702052
        C1GaugeRange1.Width = 100
        C1GaugeRange1.Width2 = 100
        C1GaugeRange2.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange2.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange2.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange2.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange2.From = 20
        C1GaugeRange2.Location = 0
        C1GaugeRange2.Location2 = 0
        C1GaugeRange2.To = 60
        C1GaugeRange2.ViewTag = 741493151396224170
        C1GaugeRange2.Width = 100
        C1GaugeRange2.Width2 = 100
        Me.C1LinearGauge1.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange1, C1GaugeRange2})
        Me.C1LinearGauge1.Maximum = 60
        C1GaugePointer1.Length = 50
        C1GaugePointer1.Offset = 100
        C1GaugePointer1.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer1.ShapeAngle = 180
        C1GaugePointer1.Value = 30
        C1GaugePointer1.ViewTag = 689656632374402443
        C1GaugePointer1.Width = 50
        Me.C1LinearGauge1.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer1})
        Me.C1LinearGauge1.Name = "C1LinearGauge1"
        Me.C1LinearGauge1.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge1.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge1.Pointer.Length = 50
        Me.C1LinearGauge1.Pointer.Offset = 0
        Me.C1LinearGauge1.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge1.Pointer.Value = 30
        Me.C1LinearGauge1.Pointer.Width = 50
        Me.C1LinearGauge1.Viewport.AspectRatio = 3
        Me.C1LinearGauge1.ViewTag = 716441866908225388
        '
        'C1Gauge2
        '
        Me.C1Gauge2.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge2})
        Me.C1Gauge2.Location = New System.Drawing.Point(200, 60)
        Me.C1Gauge2.Name = "C1Gauge2"
        Me.C1Gauge2.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge2.TabIndex = 162
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge2, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge2.ViewTag = 638355348140863305
        Me.C1Gauge2.Visible = False
        '
        'C1LinearGauge2
        '
        Me.C1LinearGauge2.AxisLength = 1
        Me.C1LinearGauge2.AxisStart = 0
        Me.C1LinearGauge2.BaseFactor = 1
        Me.C1LinearGauge2.BaseOrigin = 0
        C1GaugeRange3.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange3.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange3.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange3.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange3.From = 0
        C1GaugeRange3.Location = 0
        C1GaugeRange3.Location2 = 0
        C1GaugeRange3.To = 20
        C1GaugeRange3.ViewTag = 741211674624702052
        C1GaugeRange3.Width = 100
        C1GaugeRange3.Width2 = 100
        C1GaugeRange4.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange4.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange4.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange4.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange4.From = 20
        C1GaugeRange4.Location = 0
        C1GaugeRange4.Location2 = 0
        C1GaugeRange4.To = 60
        C1GaugeRange4.ViewTag = 741493151396224170
        C1GaugeRange4.Width = 100
        C1GaugeRange4.Width2 = 100
        Me.C1LinearGauge2.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange3, C1GaugeRange4})
        Me.C1LinearGauge2.Maximum = 60
        C1GaugePointer2.Length = 50
        C1GaugePointer2.Offset = 100
        C1GaugePointer2.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer2.ShapeAngle = 180
        C1GaugePointer2.Value = 30
        C1GaugePointer2.ViewTag = 731033462723471978
        C1GaugePointer2.Width = 50
        Me.C1LinearGauge2.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer2})
        Me.C1LinearGauge2.Name = "C1LinearGauge2"
        Me.C1LinearGauge2.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge2.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge2.Pointer.Length = 50
        Me.C1LinearGauge2.Pointer.Offset = 0
        Me.C1LinearGauge2.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge2.Pointer.Value = 30
        Me.C1LinearGauge2.Pointer.Width = 50
        Me.C1LinearGauge2.Viewport.AspectRatio = 3
        Me.C1LinearGauge2.ViewTag = 716441866908225388
        '
        'C1Gauge3
        '
        Me.C1Gauge3.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge3})
        Me.C1Gauge3.Location = New System.Drawing.Point(250, 60)
        Me.C1Gauge3.Name = "C1Gauge3"
        Me.C1Gauge3.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge3.TabIndex = 163
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge3, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge3.ViewTag = 638355348140863305
        Me.C1Gauge3.Visible = False
        '
        'C1LinearGauge3
        '
        Me.C1LinearGauge3.AxisLength = 1
        Me.C1LinearGauge3.AxisStart = 0
        Me.C1LinearGauge3.BaseFactor = 1
        Me.C1LinearGauge3.BaseOrigin = 0
        C1GaugeRange5.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange5.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange5.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange5.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange5.From = 0
        C1GaugeRange5.Location = 0
        C1GaugeRange5.Location2 = 0
        C1GaugeRange5.To = 20
        C1GaugeRange5.ViewTag = 741211674624702052
        C1GaugeRange5.Width = 100
        C1GaugeRange5.Width2 = 100
        C1GaugeRange6.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange6.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange6.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange6.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange6.From = 20
        C1GaugeRange6.Location = 0
        C1GaugeRange6.Location2 = 0
        C1GaugeRange6.To = 60
        C1GaugeRange6.ViewTag = 741493151396224170
        C1GaugeRange6.Width = 100
        C1GaugeRange6.Width2 = 100
        Me.C1LinearGauge3.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange5, C1GaugeRange6})
        Me.C1LinearGauge3.Maximum = 60
        C1GaugePointer3.Length = 50
        C1GaugePointer3.Offset = 100
        C1GaugePointer3.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer3.ShapeAngle = 180
        C1GaugePointer3.Value = 30
        C1GaugePointer3.ViewTag = 731314940407134304
        C1GaugePointer3.Width = 50
        Me.C1LinearGauge3.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer3})
        Me.C1LinearGauge3.Name = "C1LinearGauge3"
        Me.C1LinearGauge3.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge3.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge3.Pointer.Length = 50
        Me.C1LinearGauge3.Pointer.Offset = 0
        Me.C1LinearGauge3.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge3.Pointer.Value = 30
        Me.C1LinearGauge3.Pointer.Width = 50
        Me.C1LinearGauge3.Viewport.AspectRatio = 3
        Me.C1LinearGauge3.ViewTag = 716441866908225388
        '
        'C1Gauge4
        '
        Me.C1Gauge4.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge4})
        Me.C1Gauge4.Location = New System.Drawing.Point(300, 60)
        Me.C1Gauge4.Name = "C1Gauge4"
        Me.C1Gauge4.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge4.TabIndex = 164
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge4, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge4.ViewTag = 638355348140863305
        Me.C1Gauge4.Visible = False
        '
        'C1LinearGauge4
        '
        Me.C1LinearGauge4.AxisLength = 1
        Me.C1LinearGauge4.AxisStart = 0
        Me.C1LinearGauge4.BaseFactor = 1
        Me.C1LinearGauge4.BaseOrigin = 0
        C1GaugeRange7.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange7.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange7.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange7.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange7.From = 0
        C1GaugeRange7.Location = 0
        C1GaugeRange7.Location2 = 0
        C1GaugeRange7.To = 20
        C1GaugeRange7.ViewTag = 741211674624702052
        C1GaugeRange7.Width = 100
        C1GaugeRange7.Width2 = 100
        C1GaugeRange8.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange8.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange8.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange8.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange8.From = 20
        C1GaugeRange8.Location = 0
        C1GaugeRange8.Location2 = 0
        C1GaugeRange8.To = 60
        C1GaugeRange8.ViewTag = 741493151396224170
        C1GaugeRange8.Width = 100
        C1GaugeRange8.Width2 = 100
        Me.C1LinearGauge4.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange7, C1GaugeRange8})
        Me.C1LinearGauge4.Maximum = 60
        C1GaugePointer4.Length = 50
        C1GaugePointer4.Offset = 100
        C1GaugePointer4.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer4.ShapeAngle = 180
        C1GaugePointer4.Value = 30
        C1GaugePointer4.ViewTag = 731596416029048281
        C1GaugePointer4.Width = 50
        Me.C1LinearGauge4.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer4})
        Me.C1LinearGauge4.Name = "C1LinearGauge4"
        Me.C1LinearGauge4.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge4.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge4.Pointer.Length = 50
        Me.C1LinearGauge4.Pointer.Offset = 0
        Me.C1LinearGauge4.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge4.Pointer.Value = 30
        Me.C1LinearGauge4.Pointer.Width = 50
        Me.C1LinearGauge4.Viewport.AspectRatio = 3
        Me.C1LinearGauge4.ViewTag = 716441866908225388
        '
        'C1Gauge5
        '
        Me.C1Gauge5.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge5})
        Me.C1Gauge5.Location = New System.Drawing.Point(350, 60)
        Me.C1Gauge5.Name = "C1Gauge5"
        Me.C1Gauge5.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge5.TabIndex = 165
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge5, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge5.ViewTag = 638355348140863305
        Me.C1Gauge5.Visible = False
        '
        'C1LinearGauge5
        '
        Me.C1LinearGauge5.AxisLength = 1
        Me.C1LinearGauge5.AxisStart = 0
        Me.C1LinearGauge5.BaseFactor = 1
        Me.C1LinearGauge5.BaseOrigin = 0
        C1GaugeRange9.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange9.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange9.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange9.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange9.From = 0
        C1GaugeRange9.Location = 0
        C1GaugeRange9.Location2 = 0
        C1GaugeRange9.To = 20
        C1GaugeRange9.ViewTag = 741211674624702052
        C1GaugeRange9.Width = 100
        C1GaugeRange9.Width2 = 100
        C1GaugeRange10.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange10.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange10.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange10.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange10.From = 20
        C1GaugeRange10.Location = 0
        C1GaugeRange10.Location2 = 0
        C1GaugeRange10.To = 60
        C1GaugeRange10.ViewTag = 741493151396224170
        C1GaugeRange10.Width = 100
        C1GaugeRange10.Width2 = 100
        Me.C1LinearGauge5.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange9, C1GaugeRange10})
        Me.C1LinearGauge5.Maximum = 60
        C1GaugePointer5.Length = 50
        C1GaugePointer5.Offset = 100
        C1GaugePointer5.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer5.ShapeAngle = 180
        C1GaugePointer5.Value = 30
        C1GaugePointer5.ViewTag = 731877891459928840
        C1GaugePointer5.Width = 50
        Me.C1LinearGauge5.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer5})
        Me.C1LinearGauge5.Name = "C1LinearGauge5"
        Me.C1LinearGauge5.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge5.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge5.Pointer.Length = 50
        Me.C1LinearGauge5.Pointer.Offset = 0
        Me.C1LinearGauge5.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge5.Pointer.Value = 30
        Me.C1LinearGauge5.Pointer.Width = 50
        Me.C1LinearGauge5.Viewport.AspectRatio = 3
        Me.C1LinearGauge5.ViewTag = 716441866908225388
        '
        'C1Gauge6
        '
        Me.C1Gauge6.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge6})
        Me.C1Gauge6.Location = New System.Drawing.Point(400, 60)
        Me.C1Gauge6.Name = "C1Gauge6"
        Me.C1Gauge6.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge6.TabIndex = 166
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge6, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge6.ViewTag = 638355348140863305
        Me.C1Gauge6.Visible = False
        '
        'C1LinearGauge6
        '
        Me.C1LinearGauge6.AxisLength = 1
        Me.C1LinearGauge6.AxisStart = 0
        Me.C1LinearGauge6.BaseFactor = 1
        Me.C1LinearGauge6.BaseOrigin = 0
        C1GaugeRange11.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange11.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange11.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange11.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange11.From = 0
        C1GaugeRange11.Location = 0
        C1GaugeRange11.Location2 = 0
        C1GaugeRange11.To = 20
        C1GaugeRange11.ViewTag = 741211674624702052
        C1GaugeRange11.Width = 100
        C1GaugeRange11.Width2 = 100
        C1GaugeRange12.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange12.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange12.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange12.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange12.From = 20
        C1GaugeRange12.Location = 0
        C1GaugeRange12.Location2 = 0
        C1GaugeRange12.To = 60
        C1GaugeRange12.ViewTag = 741493151396224170
        C1GaugeRange12.Width = 100
        C1GaugeRange12.Width2 = 100
        Me.C1LinearGauge6.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange11, C1GaugeRange12})
        Me.C1LinearGauge6.Maximum = 60
        C1GaugePointer6.Length = 50
        C1GaugePointer6.Offset = 100
        C1GaugePointer6.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer6.ShapeAngle = 180
        C1GaugePointer6.Value = 30
        C1GaugePointer6.ViewTag = 732159367312700902
        C1GaugePointer6.Width = 50
        Me.C1LinearGauge6.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer6})
        Me.C1LinearGauge6.Name = "C1LinearGauge6"
        Me.C1LinearGauge6.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge6.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge6.Pointer.Length = 50
        Me.C1LinearGauge6.Pointer.Offset = 0
        Me.C1LinearGauge6.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge6.Pointer.Value = 30
        Me.C1LinearGauge6.Pointer.Width = 50
        Me.C1LinearGauge6.Viewport.AspectRatio = 3
        Me.C1LinearGauge6.ViewTag = 716441866908225388
        '
        'C1Gauge7
        '
        Me.C1Gauge7.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge7})
        Me.C1Gauge7.Location = New System.Drawing.Point(450, 60)
        Me.C1Gauge7.Name = "C1Gauge7"
        Me.C1Gauge7.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge7.TabIndex = 167
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge7, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge7.ViewTag = 638355348140863305
        Me.C1Gauge7.Visible = False
        '
        'C1LinearGauge7
        '
        Me.C1LinearGauge7.AxisLength = 1
        Me.C1LinearGauge7.AxisStart = 0
        Me.C1LinearGauge7.BaseFactor = 1
        Me.C1LinearGauge7.BaseOrigin = 0
        C1GaugeRange13.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange13.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange13.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange13.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange13.From = 0
        C1GaugeRange13.Location = 0
        C1GaugeRange13.Location2 = 0
        C1GaugeRange13.To = 20
        C1GaugeRange13.ViewTag = 741211674624702052
        C1GaugeRange13.Width = 100
        C1GaugeRange13.Width2 = 100
        C1GaugeRange14.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange14.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange14.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange14.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange14.From = 20
        C1GaugeRange14.Location = 0
        C1GaugeRange14.Location2 = 0
        C1GaugeRange14.To = 60
        C1GaugeRange14.ViewTag = 741493151396224170
        C1GaugeRange14.Width = 100
        C1GaugeRange14.Width2 = 100
        Me.C1LinearGauge7.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange13, C1GaugeRange14})
        Me.C1LinearGauge7.Maximum = 60
        C1GaugePointer7.Length = 50
        C1GaugePointer7.Offset = 100
        C1GaugePointer7.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer7.ShapeAngle = 180
        C1GaugePointer7.Value = 30
        C1GaugePointer7.ViewTag = 732440842785656197
        C1GaugePointer7.Width = 50
        Me.C1LinearGauge7.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer7})
        Me.C1LinearGauge7.Name = "C1LinearGauge7"
        Me.C1LinearGauge7.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge7.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge7.Pointer.Length = 50
        Me.C1LinearGauge7.Pointer.Offset = 0
        Me.C1LinearGauge7.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge7.Pointer.Value = 30
        Me.C1LinearGauge7.Pointer.Width = 50
        Me.C1LinearGauge7.Viewport.AspectRatio = 3
        Me.C1LinearGauge7.ViewTag = 716441866908225388
        '
        'C1Gauge8
        '
        Me.C1Gauge8.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge8})
        Me.C1Gauge8.Location = New System.Drawing.Point(500, 60)
        Me.C1Gauge8.Name = "C1Gauge8"
        Me.C1Gauge8.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge8.TabIndex = 168
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge8, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge8.ViewTag = 638355348140863305
        Me.C1Gauge8.Visible = False
        '
        'C1LinearGauge8
        '
        Me.C1LinearGauge8.AxisLength = 1
        Me.C1LinearGauge8.AxisStart = 0
        Me.C1LinearGauge8.BaseFactor = 1
        Me.C1LinearGauge8.BaseOrigin = 0
        C1GaugeRange15.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange15.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange15.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange15.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange15.From = 0
        C1GaugeRange15.Location = 0
        C1GaugeRange15.Location2 = 0
        C1GaugeRange15.To = 20
        C1GaugeRange15.ViewTag = 741211674624702052
        C1GaugeRange15.Width = 100
        C1GaugeRange15.Width2 = 100
        C1GaugeRange16.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange16.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange16.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange16.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange16.From = 20
        C1GaugeRange16.Location = 0
        C1GaugeRange16.Location2 = 0
        C1GaugeRange16.To = 60
        C1GaugeRange16.ViewTag = 741493151396224170
        C1GaugeRange16.Width = 100
        C1GaugeRange16.Width2 = 100
        Me.C1LinearGauge8.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange15, C1GaugeRange16})
        Me.C1LinearGauge8.Maximum = 60
        C1GaugePointer8.Length = 50
        C1GaugePointer8.Offset = 100
        C1GaugePointer8.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer8.ShapeAngle = 180
        C1GaugePointer8.Value = 30
        C1GaugePointer8.ViewTag = 732722318123831251
        C1GaugePointer8.Width = 50
        Me.C1LinearGauge8.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer8})
        Me.C1LinearGauge8.Name = "C1LinearGauge8"
        Me.C1LinearGauge8.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge8.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge8.Pointer.Length = 50
        Me.C1LinearGauge8.Pointer.Offset = 0
        Me.C1LinearGauge8.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge8.Pointer.Value = 30
        Me.C1LinearGauge8.Pointer.Width = 50
        Me.C1LinearGauge8.Viewport.AspectRatio = 3
        Me.C1LinearGauge8.ViewTag = 716441866908225388
        '
        'C1Gauge9
        '
        Me.C1Gauge9.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge9})
        Me.C1Gauge9.Location = New System.Drawing.Point(550, 60)
        Me.C1Gauge9.Name = "C1Gauge9"
        Me.C1Gauge9.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge9.TabIndex = 169
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge9, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge9.ViewTag = 638355348140863305
        Me.C1Gauge9.Visible = False
        '
        'C1LinearGauge9
        '
        Me.C1LinearGauge9.AxisLength = 1
        Me.C1LinearGauge9.AxisStart = 0
        Me.C1LinearGauge9.BaseFactor = 1
        Me.C1LinearGauge9.BaseOrigin = 0
        C1GaugeRange17.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange17.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange17.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange17.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange17.From = 0
        C1GaugeRange17.Location = 0
        C1GaugeRange17.Location2 = 0
        C1GaugeRange17.To = 20
        C1GaugeRange17.ViewTag = 741211674624702052
        C1GaugeRange17.Width = 100
        C1GaugeRange17.Width2 = 100
        C1GaugeRange18.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange18.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange18.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange18.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange18.From = 20
        C1GaugeRange18.Location = 0
        C1GaugeRange18.Location2 = 0
        C1GaugeRange18.To = 60
        C1GaugeRange18.ViewTag = 741493151396224170
        C1GaugeRange18.Width = 100
        C1GaugeRange18.Width2 = 100
        Me.C1LinearGauge9.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange17, C1GaugeRange18})
        Me.C1LinearGauge9.Maximum = 60
        C1GaugePointer9.Length = 50
        C1GaugePointer9.Offset = 100
        C1GaugePointer9.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer9.ShapeAngle = 180
        C1GaugePointer9.Value = 30
        C1GaugePointer9.ViewTag = 733003793463471458
        C1GaugePointer9.Width = 50
        Me.C1LinearGauge9.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer9})
        Me.C1LinearGauge9.Name = "C1LinearGauge9"
        Me.C1LinearGauge9.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge9.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge9.Pointer.Length = 50
        Me.C1LinearGauge9.Pointer.Offset = 0
        Me.C1LinearGauge9.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge9.Pointer.Value = 30
        Me.C1LinearGauge9.Pointer.Width = 50
        Me.C1LinearGauge9.Viewport.AspectRatio = 3
        Me.C1LinearGauge9.ViewTag = 716441866908225388
        '
        'C1Gauge10
        '
        Me.C1Gauge10.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge10})
        Me.C1Gauge10.Location = New System.Drawing.Point(600, 60)
        Me.C1Gauge10.Name = "C1Gauge10"
        Me.C1Gauge10.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge10.TabIndex = 170
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge10, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge10.ViewTag = 638355348140863305
        Me.C1Gauge10.Visible = False
        '
        'C1LinearGauge10
        '
        Me.C1LinearGauge10.AxisLength = 1
        Me.C1LinearGauge10.AxisStart = 0
        Me.C1LinearGauge10.BaseFactor = 1
        Me.C1LinearGauge10.BaseOrigin = 0
        C1GaugeRange19.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange19.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange19.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange19.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange19.From = 0
        C1GaugeRange19.Location = 0
        C1GaugeRange19.Location2 = 0
        C1GaugeRange19.To = 20
        C1GaugeRange19.ViewTag = 741211674624702052
        C1GaugeRange19.Width = 100
        C1GaugeRange19.Width2 = 100
        C1GaugeRange20.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange20.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange20.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange20.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange20.From = 20
        C1GaugeRange20.Location = 0
        C1GaugeRange20.Location2 = 0
        C1GaugeRange20.To = 60
        C1GaugeRange20.ViewTag = 741493151396224170
        C1GaugeRange20.Width = 100
        C1GaugeRange20.Width2 = 100
        Me.C1LinearGauge10.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange19, C1GaugeRange20})
        Me.C1LinearGauge10.Maximum = 60
        C1GaugePointer10.Length = 50
        C1GaugePointer10.Offset = 100
        C1GaugePointer10.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer10.ShapeAngle = 180
        C1GaugePointer10.Value = 30
        C1GaugePointer10.ViewTag = 733285268825845802
        C1GaugePointer10.Width = 50
        Me.C1LinearGauge10.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer10})
        Me.C1LinearGauge10.Name = "C1LinearGauge10"
        Me.C1LinearGauge10.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge10.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge10.Pointer.Length = 50
        Me.C1LinearGauge10.Pointer.Offset = 0
        Me.C1LinearGauge10.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge10.Pointer.Value = 30
        Me.C1LinearGauge10.Pointer.Width = 50
        Me.C1LinearGauge10.Viewport.AspectRatio = 3
        Me.C1LinearGauge10.ViewTag = 716441866908225388
        '
        'C1Gauge11
        '
        Me.C1Gauge11.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge11})
        Me.C1Gauge11.Location = New System.Drawing.Point(650, 60)
        Me.C1Gauge11.Name = "C1Gauge11"
        Me.C1Gauge11.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge11.TabIndex = 171
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge11, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge11.ViewTag = 638355348140863305
        Me.C1Gauge11.Visible = False
        '
        'C1LinearGauge11
        '
        Me.C1LinearGauge11.AxisLength = 1
        Me.C1LinearGauge11.AxisStart = 0
        Me.C1LinearGauge11.BaseFactor = 1
        Me.C1LinearGauge11.BaseOrigin = 0
        C1GaugeRange21.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange21.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange21.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange21.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange21.From = 0
        C1GaugeRange21.Location = 0
        C1GaugeRange21.Location2 = 0
        C1GaugeRange21.To = 20
        C1GaugeRange21.ViewTag = 741211674624702052
        C1GaugeRange21.Width = 100
        C1GaugeRange21.Width2 = 100
        C1GaugeRange22.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange22.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange22.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange22.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange22.From = 20
        C1GaugeRange22.Location = 0
        C1GaugeRange22.Location2 = 0
        C1GaugeRange22.To = 60
        C1GaugeRange22.ViewTag = 741493151396224170
        C1GaugeRange22.Width = 100
        C1GaugeRange22.Width2 = 100
        Me.C1LinearGauge11.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange21, C1GaugeRange22})
        Me.C1LinearGauge11.Maximum = 60
        C1GaugePointer11.Length = 50
        C1GaugePointer11.Offset = 100
        C1GaugePointer11.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer11.ShapeAngle = 180
        C1GaugePointer11.Value = 30
        C1GaugePointer11.ViewTag = 733566922535783338
        C1GaugePointer11.Width = 50
        Me.C1LinearGauge11.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer11})
        Me.C1LinearGauge11.Name = "C1LinearGauge11"
        Me.C1LinearGauge11.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge11.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge11.Pointer.Length = 50
        Me.C1LinearGauge11.Pointer.Offset = 0
        Me.C1LinearGauge11.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge11.Pointer.Value = 30
        Me.C1LinearGauge11.Pointer.Width = 50
        Me.C1LinearGauge11.Viewport.AspectRatio = 3
        Me.C1LinearGauge11.ViewTag = 716441866908225388
        '
        'C1Gauge12
        '
        Me.C1Gauge12.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge12})
        Me.C1Gauge12.Location = New System.Drawing.Point(700, 60)
        Me.C1Gauge12.Name = "C1Gauge12"
        Me.C1Gauge12.Size = New System.Drawing.Size(46, 16)
        Me.C1Gauge12.TabIndex = 172
        Me.C1SuperTooltip1.SetToolTip(Me.C1Gauge12, "Upper = current measuring,   Lower = current calibration")
        Me.C1Gauge12.ViewTag = 638355348140863305
        Me.C1Gauge12.Visible = False
        '
        'C1LinearGauge12
        '
        Me.C1LinearGauge12.AxisLength = 1
        Me.C1LinearGauge12.AxisStart = 0
        Me.C1LinearGauge12.BaseFactor = 1
        Me.C1LinearGauge12.BaseOrigin = 0
        C1GaugeRange23.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange23.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange23.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange23.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange23.From = 0
        C1GaugeRange23.Location = 0
        C1GaugeRange23.Location2 = 0
        C1GaugeRange23.To = 20
        C1GaugeRange23.ViewTag = 741211674624702052
        C1GaugeRange23.Width = 100
        C1GaugeRange23.Width2 = 100
        C1GaugeRange24.Alignment = C1.Win.C1Gauge.C1GaugeAlignment.Center
        C1GaugeRange24.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange24.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange24.Filling.Color2 = System.Drawing.Color.Transparent
        C1GaugeRange24.From = 20
        C1GaugeRange24.Location = 0
        C1GaugeRange24.Location2 = 0
        C1GaugeRange24.To = 60
        C1GaugeRange24.ViewTag = 741493151396224170
        C1GaugeRange24.Width = 100
        C1GaugeRange24.Width2 = 100
        Me.C1LinearGauge12.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange23, C1GaugeRange24})
        Me.C1LinearGauge12.Maximum = 60
        C1GaugePointer12.Length = 50
        C1GaugePointer12.Offset = 100
        C1GaugePointer12.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Triangle
        C1GaugePointer12.ShapeAngle = 180
        C1GaugePointer12.Value = 30
        C1GaugePointer12.ViewTag = 733848398794434454
        C1GaugePointer12.Width = 50
        Me.C1LinearGauge12.MorePointers.AddRange(New C1.Win.C1Gauge.C1GaugePointer() {C1GaugePointer12})
        Me.C1LinearGauge12.Name = "C1LinearGauge12"
        Me.C1LinearGauge12.Pointer.Border.Color = System.Drawing.Color.Black
        Me.C1LinearGauge12.Pointer.Filling.Color = System.Drawing.Color.Black
        Me.C1LinearGauge12.Pointer.Length = 50
        Me.C1LinearGauge12.Pointer.Offset = 0
        Me.C1LinearGauge12.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.Rectangle
        Me.C1LinearGauge12.Pointer.Value = 30
        Me.C1LinearGauge12.Pointer.Width = 50
        Me.C1LinearGauge12.Viewport.AspectRatio = 3
        Me.C1LinearGauge12.ViewTag = 716441866908225388
        '
        'L_NoHead
        '
        Me.L_NoHead.BackColor = System.Drawing.Color.Green
        Me.L_NoHead.ForeColor = System.Drawing.Color.White
        Me.L_NoHead.Location = New System.Drawing.Point(6, 137)
        Me.L_NoHead.Name = "L_NoHead"
        Me.L_NoHead.Size = New System.Drawing.Size(144, 16)
        Me.L_NoHead.TabIndex = 192
        Me.L_NoHead.Text = "No signal from any machine"
        Me.L_NoHead.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.C1SuperTooltip1.SetToolTip(Me.L_NoHead, "- check if machines are switched on<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- check if correct ""COM-Port No"" is set i" & _
                "n ""Tools-Settings"" dialog<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- check wiring from machine to comp" & _
                "uter")
        '
        'L_Legend
        '
        Me.L_Legend.AutoSize = True
        Me.L_Legend.Location = New System.Drawing.Point(779, 139)
        Me.L_Legend.Name = "L_Legend"
        Me.L_Legend.Size = New System.Drawing.Size(61, 13)
        Me.L_Legend.TabIndex = 193
        Me.L_Legend.Text = "? Legend ?"
        Me.C1SuperTooltip1.SetToolTip(Me.L_Legend, resources.GetString("L_Legend.ToolTip"))
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(10, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 175
        Me.Label2.Text = "measured [pulse / liter]"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL12
        '
        Me.L_MPL12.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL12.Location = New System.Drawing.Point(700, 80)
        Me.L_MPL12.Name = "L_MPL12"
        Me.L_MPL12.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL12.TabIndex = 174
        Me.L_MPL12.Text = "---.-"
        Me.L_MPL12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL11
        '
        Me.L_MPL11.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL11.Location = New System.Drawing.Point(650, 80)
        Me.L_MPL11.Name = "L_MPL11"
        Me.L_MPL11.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL11.TabIndex = 173
        Me.L_MPL11.Text = "---.-"
        Me.L_MPL11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL10
        '
        Me.L_MPL10.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL10.Location = New System.Drawing.Point(600, 80)
        Me.L_MPL10.Name = "L_MPL10"
        Me.L_MPL10.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL10.TabIndex = 172
        Me.L_MPL10.Text = "---.-"
        Me.L_MPL10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL09
        '
        Me.L_MPL09.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL09.Location = New System.Drawing.Point(550, 80)
        Me.L_MPL09.Name = "L_MPL09"
        Me.L_MPL09.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL09.TabIndex = 171
        Me.L_MPL09.Text = "---.-"
        Me.L_MPL09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL08
        '
        Me.L_MPL08.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL08.Location = New System.Drawing.Point(500, 80)
        Me.L_MPL08.Name = "L_MPL08"
        Me.L_MPL08.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL08.TabIndex = 170
        Me.L_MPL08.Text = "---.-"
        Me.L_MPL08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL07
        '
        Me.L_MPL07.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL07.Location = New System.Drawing.Point(450, 80)
        Me.L_MPL07.Name = "L_MPL07"
        Me.L_MPL07.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL07.TabIndex = 169
        Me.L_MPL07.Text = "---.-"
        Me.L_MPL07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL06
        '
        Me.L_MPL06.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL06.Location = New System.Drawing.Point(400, 80)
        Me.L_MPL06.Name = "L_MPL06"
        Me.L_MPL06.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL06.TabIndex = 168
        Me.L_MPL06.Text = "---.-"
        Me.L_MPL06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL05
        '
        Me.L_MPL05.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL05.Location = New System.Drawing.Point(350, 80)
        Me.L_MPL05.Name = "L_MPL05"
        Me.L_MPL05.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL05.TabIndex = 167
        Me.L_MPL05.Text = "---.-"
        Me.L_MPL05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL04
        '
        Me.L_MPL04.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL04.Location = New System.Drawing.Point(300, 80)
        Me.L_MPL04.Name = "L_MPL04"
        Me.L_MPL04.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL04.TabIndex = 166
        Me.L_MPL04.Text = "---.-"
        Me.L_MPL04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL03
        '
        Me.L_MPL03.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL03.Location = New System.Drawing.Point(250, 80)
        Me.L_MPL03.Name = "L_MPL03"
        Me.L_MPL03.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL03.TabIndex = 165
        Me.L_MPL03.Text = "---.-"
        Me.L_MPL03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL02
        '
        Me.L_MPL02.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL02.Location = New System.Drawing.Point(200, 80)
        Me.L_MPL02.Name = "L_MPL02"
        Me.L_MPL02.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL02.TabIndex = 164
        Me.L_MPL02.Text = "---.-"
        Me.L_MPL02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPL01
        '
        Me.L_MPL01.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPL01.Location = New System.Drawing.Point(150, 80)
        Me.L_MPL01.Name = "L_MPL01"
        Me.L_MPL01.Size = New System.Drawing.Size(46, 16)
        Me.L_MPL01.TabIndex = 163
        Me.L_MPL01.Text = "-.---"
        Me.L_MPL01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GB_Volume
        '
        Me.GB_Volume.Controls.Add(Me.Label5)
        Me.GB_Volume.Controls.Add(Me.L_MPM12)
        Me.GB_Volume.Controls.Add(Me.L_MPM11)
        Me.GB_Volume.Controls.Add(Me.L_MPM10)
        Me.GB_Volume.Controls.Add(Me.L_MPM09)
        Me.GB_Volume.Controls.Add(Me.L_MPM08)
        Me.GB_Volume.Controls.Add(Me.L_MPM07)
        Me.GB_Volume.Controls.Add(Me.L_MPM06)
        Me.GB_Volume.Controls.Add(Me.L_MPM05)
        Me.GB_Volume.Controls.Add(Me.L_MPM04)
        Me.GB_Volume.Controls.Add(Me.L_MPM03)
        Me.GB_Volume.Controls.Add(Me.L_MPM02)
        Me.GB_Volume.Controls.Add(Me.L_MPM01)
        Me.GB_Volume.Controls.Add(Me.Label4)
        Me.GB_Volume.Controls.Add(Me.NUD_CalPressure)
        Me.GB_Volume.Controls.Add(Me.CB_cpfvc)
        Me.GB_Volume.Controls.Add(Me.Label3)
        Me.GB_Volume.Controls.Add(Me.L_LP01)
        Me.GB_Volume.Controls.Add(Me.L_LP02)
        Me.GB_Volume.Controls.Add(Me.L_LP03)
        Me.GB_Volume.Controls.Add(Me.L_LP04)
        Me.GB_Volume.Controls.Add(Me.L_LP05)
        Me.GB_Volume.Controls.Add(Me.L_LP06)
        Me.GB_Volume.Controls.Add(Me.L_LP07)
        Me.GB_Volume.Controls.Add(Me.L_LP08)
        Me.GB_Volume.Controls.Add(Me.L_LP09)
        Me.GB_Volume.Controls.Add(Me.L_LP10)
        Me.GB_Volume.Controls.Add(Me.L_LP11)
        Me.GB_Volume.Controls.Add(Me.L_LP12)
        Me.GB_Volume.Controls.Add(Me.Label134)
        Me.GB_Volume.Controls.Add(Me.Label2)
        Me.GB_Volume.Controls.Add(Me.L_TP01)
        Me.GB_Volume.Controls.Add(Me.L_MPL12)
        Me.GB_Volume.Controls.Add(Me.L_CPL01)
        Me.GB_Volume.Controls.Add(Me.L_MPL11)
        Me.GB_Volume.Controls.Add(Me.L_TP02)
        Me.GB_Volume.Controls.Add(Me.L_MPL10)
        Me.GB_Volume.Controls.Add(Me.L_CPL02)
        Me.GB_Volume.Controls.Add(Me.L_MPL09)
        Me.GB_Volume.Controls.Add(Me.L_TP03)
        Me.GB_Volume.Controls.Add(Me.L_MPL08)
        Me.GB_Volume.Controls.Add(Me.L_CPL03)
        Me.GB_Volume.Controls.Add(Me.L_MPL07)
        Me.GB_Volume.Controls.Add(Me.L_TP04)
        Me.GB_Volume.Controls.Add(Me.L_MPL06)
        Me.GB_Volume.Controls.Add(Me.L_CPL04)
        Me.GB_Volume.Controls.Add(Me.L_MPL05)
        Me.GB_Volume.Controls.Add(Me.L_TP05)
        Me.GB_Volume.Controls.Add(Me.L_MPL04)
        Me.GB_Volume.Controls.Add(Me.L_CPL05)
        Me.GB_Volume.Controls.Add(Me.L_MPL03)
        Me.GB_Volume.Controls.Add(Me.L_TP06)
        Me.GB_Volume.Controls.Add(Me.L_MPL02)
        Me.GB_Volume.Controls.Add(Me.L_CPL06)
        Me.GB_Volume.Controls.Add(Me.L_MPL01)
        Me.GB_Volume.Controls.Add(Me.L_TP07)
        Me.GB_Volume.Controls.Add(Me.L_CPL07)
        Me.GB_Volume.Controls.Add(Me.L_TP08)
        Me.GB_Volume.Controls.Add(Me.L_CPL08)
        Me.GB_Volume.Controls.Add(Me.L_TP09)
        Me.GB_Volume.Controls.Add(Me.L_CPL09)
        Me.GB_Volume.Controls.Add(Me.L_TP10)
        Me.GB_Volume.Controls.Add(Me.L_CPL10)
        Me.GB_Volume.Controls.Add(Me.L_TP11)
        Me.GB_Volume.Controls.Add(Me.L_CPL11)
        Me.GB_Volume.Controls.Add(Me.L_TP12)
        Me.GB_Volume.Controls.Add(Me.L_CPL12)
        Me.GB_Volume.Controls.Add(Me.L_EleCal_Observe)
        Me.GB_Volume.Controls.Add(Me.B_CalVo)
        Me.GB_Volume.Controls.Add(Me.NUD_Cal_Temperatur)
        Me.GB_Volume.Controls.Add(Me.Label133)
        Me.GB_Volume.Controls.Add(Me.NUD_Cal_Elevation)
        Me.GB_Volume.Controls.Add(Me.Label145)
        Me.GB_Volume.Controls.Add(Me.NUD_CalSpeed)
        Me.GB_Volume.Controls.Add(Me.Label144)
        Me.GB_Volume.Controls.Add(Me.Label143)
        Me.GB_Volume.Location = New System.Drawing.Point(3, 364)
        Me.GB_Volume.Name = "GB_Volume"
        Me.GB_Volume.Size = New System.Drawing.Size(890, 190)
        Me.GB_Volume.TabIndex = 176
        Me.GB_Volume.TabStop = False
        Me.GB_Volume.Text = "Volumen"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Location = New System.Drawing.Point(10, 60)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 16)
        Me.Label5.TabIndex = 204
        Me.Label5.Text = "measured [pulse / minute]"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM12
        '
        Me.L_MPM12.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM12.Location = New System.Drawing.Point(700, 60)
        Me.L_MPM12.Name = "L_MPM12"
        Me.L_MPM12.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM12.TabIndex = 203
        Me.L_MPM12.Text = "---.-"
        Me.L_MPM12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM11
        '
        Me.L_MPM11.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM11.Location = New System.Drawing.Point(650, 60)
        Me.L_MPM11.Name = "L_MPM11"
        Me.L_MPM11.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM11.TabIndex = 202
        Me.L_MPM11.Text = "---.-"
        Me.L_MPM11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM10
        '
        Me.L_MPM10.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM10.Location = New System.Drawing.Point(600, 60)
        Me.L_MPM10.Name = "L_MPM10"
        Me.L_MPM10.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM10.TabIndex = 201
        Me.L_MPM10.Text = "---.-"
        Me.L_MPM10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM09
        '
        Me.L_MPM09.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM09.Location = New System.Drawing.Point(550, 60)
        Me.L_MPM09.Name = "L_MPM09"
        Me.L_MPM09.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM09.TabIndex = 200
        Me.L_MPM09.Text = "---.-"
        Me.L_MPM09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM08
        '
        Me.L_MPM08.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM08.Location = New System.Drawing.Point(500, 60)
        Me.L_MPM08.Name = "L_MPM08"
        Me.L_MPM08.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM08.TabIndex = 199
        Me.L_MPM08.Text = "---.-"
        Me.L_MPM08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM07
        '
        Me.L_MPM07.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM07.Location = New System.Drawing.Point(450, 60)
        Me.L_MPM07.Name = "L_MPM07"
        Me.L_MPM07.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM07.TabIndex = 198
        Me.L_MPM07.Text = "---.-"
        Me.L_MPM07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM06
        '
        Me.L_MPM06.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM06.Location = New System.Drawing.Point(400, 60)
        Me.L_MPM06.Name = "L_MPM06"
        Me.L_MPM06.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM06.TabIndex = 197
        Me.L_MPM06.Text = "---.-"
        Me.L_MPM06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM05
        '
        Me.L_MPM05.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM05.Location = New System.Drawing.Point(350, 60)
        Me.L_MPM05.Name = "L_MPM05"
        Me.L_MPM05.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM05.TabIndex = 196
        Me.L_MPM05.Text = "---.-"
        Me.L_MPM05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM04
        '
        Me.L_MPM04.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM04.Location = New System.Drawing.Point(300, 60)
        Me.L_MPM04.Name = "L_MPM04"
        Me.L_MPM04.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM04.TabIndex = 195
        Me.L_MPM04.Text = "---.-"
        Me.L_MPM04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM03
        '
        Me.L_MPM03.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM03.Location = New System.Drawing.Point(250, 60)
        Me.L_MPM03.Name = "L_MPM03"
        Me.L_MPM03.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM03.TabIndex = 194
        Me.L_MPM03.Text = "---.-"
        Me.L_MPM03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM02
        '
        Me.L_MPM02.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM02.Location = New System.Drawing.Point(200, 60)
        Me.L_MPM02.Name = "L_MPM02"
        Me.L_MPM02.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM02.TabIndex = 193
        Me.L_MPM02.Text = "---.-"
        Me.L_MPM02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_MPM01
        '
        Me.L_MPM01.BackColor = System.Drawing.SystemColors.Control
        Me.L_MPM01.Location = New System.Drawing.Point(150, 60)
        Me.L_MPM01.Name = "L_MPM01"
        Me.L_MPM01.Size = New System.Drawing.Size(46, 16)
        Me.L_MPM01.TabIndex = 192
        Me.L_MPM01.Text = "-.---"
        Me.L_MPM01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(493, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 16)
        Me.Label4.TabIndex = 191
        Me.Label4.Text = "Pressure during calibration [kPa]:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NUD_CalPressure
        '
        Me.NUD_CalPressure.DecimalPlaces = 1
        Me.NUD_CalPressure.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_CalPressure.Location = New System.Drawing.Point(674, 160)
        Me.NUD_CalPressure.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NUD_CalPressure.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_CalPressure.Name = "NUD_CalPressure"
        Me.NUD_CalPressure.Size = New System.Drawing.Size(50, 20)
        Me.NUD_CalPressure.TabIndex = 190
        Me.NUD_CalPressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_CalPressure.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Location = New System.Drawing.Point(10, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 16)
        Me.Label3.TabIndex = 188
        Me.Label3.Text = "Literpulse [#]"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP01
        '
        Me.L_LP01.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP01.Location = New System.Drawing.Point(150, 20)
        Me.L_LP01.Name = "L_LP01"
        Me.L_LP01.Size = New System.Drawing.Size(46, 16)
        Me.L_LP01.TabIndex = 176
        Me.L_LP01.Text = "---"
        Me.L_LP01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP02
        '
        Me.L_LP02.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP02.Location = New System.Drawing.Point(200, 20)
        Me.L_LP02.Name = "L_LP02"
        Me.L_LP02.Size = New System.Drawing.Size(46, 16)
        Me.L_LP02.TabIndex = 177
        Me.L_LP02.Text = "---"
        Me.L_LP02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP03
        '
        Me.L_LP03.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP03.Location = New System.Drawing.Point(250, 20)
        Me.L_LP03.Name = "L_LP03"
        Me.L_LP03.Size = New System.Drawing.Size(46, 16)
        Me.L_LP03.TabIndex = 178
        Me.L_LP03.Text = "---"
        Me.L_LP03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP04
        '
        Me.L_LP04.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP04.Location = New System.Drawing.Point(300, 20)
        Me.L_LP04.Name = "L_LP04"
        Me.L_LP04.Size = New System.Drawing.Size(46, 16)
        Me.L_LP04.TabIndex = 179
        Me.L_LP04.Text = "---"
        Me.L_LP04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP05
        '
        Me.L_LP05.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP05.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP05.Location = New System.Drawing.Point(350, 20)
        Me.L_LP05.Name = "L_LP05"
        Me.L_LP05.Size = New System.Drawing.Size(46, 16)
        Me.L_LP05.TabIndex = 180
        Me.L_LP05.Text = "---"
        Me.L_LP05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP06
        '
        Me.L_LP06.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP06.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP06.Location = New System.Drawing.Point(400, 20)
        Me.L_LP06.Name = "L_LP06"
        Me.L_LP06.Size = New System.Drawing.Size(46, 16)
        Me.L_LP06.TabIndex = 181
        Me.L_LP06.Text = "---"
        Me.L_LP06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP07
        '
        Me.L_LP07.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP07.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP07.Location = New System.Drawing.Point(450, 20)
        Me.L_LP07.Name = "L_LP07"
        Me.L_LP07.Size = New System.Drawing.Size(46, 16)
        Me.L_LP07.TabIndex = 182
        Me.L_LP07.Text = "---"
        Me.L_LP07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP08
        '
        Me.L_LP08.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP08.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP08.Location = New System.Drawing.Point(500, 20)
        Me.L_LP08.Name = "L_LP08"
        Me.L_LP08.Size = New System.Drawing.Size(46, 16)
        Me.L_LP08.TabIndex = 183
        Me.L_LP08.Text = "---"
        Me.L_LP08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP09
        '
        Me.L_LP09.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP09.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP09.Location = New System.Drawing.Point(550, 20)
        Me.L_LP09.Name = "L_LP09"
        Me.L_LP09.Size = New System.Drawing.Size(46, 16)
        Me.L_LP09.TabIndex = 184
        Me.L_LP09.Text = "---"
        Me.L_LP09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP10
        '
        Me.L_LP10.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP10.Location = New System.Drawing.Point(600, 20)
        Me.L_LP10.Name = "L_LP10"
        Me.L_LP10.Size = New System.Drawing.Size(46, 16)
        Me.L_LP10.TabIndex = 185
        Me.L_LP10.Text = "---"
        Me.L_LP10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP11
        '
        Me.L_LP11.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP11.Location = New System.Drawing.Point(650, 20)
        Me.L_LP11.Name = "L_LP11"
        Me.L_LP11.Size = New System.Drawing.Size(46, 16)
        Me.L_LP11.TabIndex = 186
        Me.L_LP11.Text = "---"
        Me.L_LP11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_LP12
        '
        Me.L_LP12.BackColor = System.Drawing.SystemColors.Control
        Me.L_LP12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_LP12.Location = New System.Drawing.Point(700, 20)
        Me.L_LP12.Name = "L_LP12"
        Me.L_LP12.Size = New System.Drawing.Size(46, 16)
        Me.L_LP12.TabIndex = 187
        Me.L_LP12.Text = "---"
        Me.L_LP12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GB_Pressure
        '
        Me.GB_Pressure.Controls.Add(Me.C1Gauge12)
        Me.GB_Pressure.Controls.Add(Me.C1Gauge11)
        Me.GB_Pressure.Controls.Add(Me.C1Gauge10)
        Me.GB_Pressure.Controls.Add(Me.C1Gauge9)
        Me.GB_Pressure.Controls.Add(Me.C1Gauge8)
        Me.GB_Pressure.Controls.Add(Me.C1Gauge7)
        Me.GB_Pressure.Controls.Add(Me.C1Gauge6)
        Me.GB_Pressure.Controls.Add(Me.C1Gauge5)
        Me.GB_Pressure.Controls.Add(Me.C1Gauge4)
        Me.GB_Pressure.Controls.Add(Me.C1Gauge3)
        Me.GB_Pressure.Controls.Add(Me.C1Gauge2)
        Me.GB_Pressure.Controls.Add(Me.C1Gauge1)
        Me.GB_Pressure.Controls.Add(Me.Label1)
        Me.GB_Pressure.Controls.Add(Me.Label142)
        Me.GB_Pressure.Controls.Add(Me.L_01_CP)
        Me.GB_Pressure.Controls.Add(Me.L_01_Volt)
        Me.GB_Pressure.Controls.Add(Me.L_01_0)
        Me.GB_Pressure.Controls.Add(Me.L_Sensor4)
        Me.GB_Pressure.Controls.Add(Me.L_01_1)
        Me.GB_Pressure.Controls.Add(Me.L_Sensor3)
        Me.GB_Pressure.Controls.Add(Me.L_01_2)
        Me.GB_Pressure.Controls.Add(Me.L_Sensor2)
        Me.GB_Pressure.Controls.Add(Me.L_01_3)
        Me.GB_Pressure.Controls.Add(Me.L_Sensor1)
        Me.GB_Pressure.Controls.Add(Me.L_01_4)
        Me.GB_Pressure.Controls.Add(Me.L_Sensor0)
        Me.GB_Pressure.Controls.Add(Me.L_01_5)
        Me.GB_Pressure.Controls.Add(Me.NUD_SensorRange)
        Me.GB_Pressure.Controls.Add(Me.Label135)
        Me.GB_Pressure.Controls.Add(Me.L_02_CP)
        Me.GB_Pressure.Controls.Add(Me.Label136)
        Me.GB_Pressure.Controls.Add(Me.L_02_Volt)
        Me.GB_Pressure.Controls.Add(Me.Label137)
        Me.GB_Pressure.Controls.Add(Me.L_02_0)
        Me.GB_Pressure.Controls.Add(Me.Label138)
        Me.GB_Pressure.Controls.Add(Me.L_02_1)
        Me.GB_Pressure.Controls.Add(Me.Label139)
        Me.GB_Pressure.Controls.Add(Me.L_02_2)
        Me.GB_Pressure.Controls.Add(Me.Label140)
        Me.GB_Pressure.Controls.Add(Me.L_02_3)
        Me.GB_Pressure.Controls.Add(Me.Label141)
        Me.GB_Pressure.Controls.Add(Me.L_02_4)
        Me.GB_Pressure.Controls.Add(Me.L_02_5)
        Me.GB_Pressure.Controls.Add(Me.B_CalPr)
        Me.GB_Pressure.Controls.Add(Me.L_12_5)
        Me.GB_Pressure.Controls.Add(Me.L_03_CP)
        Me.GB_Pressure.Controls.Add(Me.L_12_4)
        Me.GB_Pressure.Controls.Add(Me.L_03_Volt)
        Me.GB_Pressure.Controls.Add(Me.L_12_3)
        Me.GB_Pressure.Controls.Add(Me.L_03_0)
        Me.GB_Pressure.Controls.Add(Me.L_12_2)
        Me.GB_Pressure.Controls.Add(Me.L_03_1)
        Me.GB_Pressure.Controls.Add(Me.L_12_1)
        Me.GB_Pressure.Controls.Add(Me.L_03_2)
        Me.GB_Pressure.Controls.Add(Me.L_12_0)
        Me.GB_Pressure.Controls.Add(Me.L_03_3)
        Me.GB_Pressure.Controls.Add(Me.L_12_Volt)
        Me.GB_Pressure.Controls.Add(Me.L_03_4)
        Me.GB_Pressure.Controls.Add(Me.L_12_CP)
        Me.GB_Pressure.Controls.Add(Me.L_03_5)
        Me.GB_Pressure.Controls.Add(Me.L_11_5)
        Me.GB_Pressure.Controls.Add(Me.L_04_CP)
        Me.GB_Pressure.Controls.Add(Me.L_11_4)
        Me.GB_Pressure.Controls.Add(Me.L_04_Volt)
        Me.GB_Pressure.Controls.Add(Me.L_11_3)
        Me.GB_Pressure.Controls.Add(Me.L_04_0)
        Me.GB_Pressure.Controls.Add(Me.L_11_2)
        Me.GB_Pressure.Controls.Add(Me.L_04_1)
        Me.GB_Pressure.Controls.Add(Me.L_11_1)
        Me.GB_Pressure.Controls.Add(Me.L_04_2)
        Me.GB_Pressure.Controls.Add(Me.L_11_0)
        Me.GB_Pressure.Controls.Add(Me.L_04_3)
        Me.GB_Pressure.Controls.Add(Me.L_11_Volt)
        Me.GB_Pressure.Controls.Add(Me.L_04_4)
        Me.GB_Pressure.Controls.Add(Me.L_11_CP)
        Me.GB_Pressure.Controls.Add(Me.L_04_5)
        Me.GB_Pressure.Controls.Add(Me.L_10_5)
        Me.GB_Pressure.Controls.Add(Me.L_05_CP)
        Me.GB_Pressure.Controls.Add(Me.L_10_4)
        Me.GB_Pressure.Controls.Add(Me.L_05_Volt)
        Me.GB_Pressure.Controls.Add(Me.L_10_3)
        Me.GB_Pressure.Controls.Add(Me.L_05_0)
        Me.GB_Pressure.Controls.Add(Me.L_10_2)
        Me.GB_Pressure.Controls.Add(Me.L_05_1)
        Me.GB_Pressure.Controls.Add(Me.L_10_1)
        Me.GB_Pressure.Controls.Add(Me.L_05_2)
        Me.GB_Pressure.Controls.Add(Me.L_10_0)
        Me.GB_Pressure.Controls.Add(Me.L_05_3)
        Me.GB_Pressure.Controls.Add(Me.L_10_Volt)
        Me.GB_Pressure.Controls.Add(Me.L_05_4)
        Me.GB_Pressure.Controls.Add(Me.L_10_CP)
        Me.GB_Pressure.Controls.Add(Me.L_05_5)
        Me.GB_Pressure.Controls.Add(Me.L_09_5)
        Me.GB_Pressure.Controls.Add(Me.L_06_CP)
        Me.GB_Pressure.Controls.Add(Me.L_09_4)
        Me.GB_Pressure.Controls.Add(Me.L_06_Volt)
        Me.GB_Pressure.Controls.Add(Me.L_09_3)
        Me.GB_Pressure.Controls.Add(Me.L_06_0)
        Me.GB_Pressure.Controls.Add(Me.L_09_2)
        Me.GB_Pressure.Controls.Add(Me.L_06_1)
        Me.GB_Pressure.Controls.Add(Me.L_09_1)
        Me.GB_Pressure.Controls.Add(Me.L_06_2)
        Me.GB_Pressure.Controls.Add(Me.L_09_0)
        Me.GB_Pressure.Controls.Add(Me.L_06_3)
        Me.GB_Pressure.Controls.Add(Me.L_09_Volt)
        Me.GB_Pressure.Controls.Add(Me.L_06_4)
        Me.GB_Pressure.Controls.Add(Me.L_09_CP)
        Me.GB_Pressure.Controls.Add(Me.L_06_5)
        Me.GB_Pressure.Controls.Add(Me.L_08_5)
        Me.GB_Pressure.Controls.Add(Me.L_07_CP)
        Me.GB_Pressure.Controls.Add(Me.L_08_4)
        Me.GB_Pressure.Controls.Add(Me.L_07_Volt)
        Me.GB_Pressure.Controls.Add(Me.L_08_3)
        Me.GB_Pressure.Controls.Add(Me.L_07_0)
        Me.GB_Pressure.Controls.Add(Me.L_08_2)
        Me.GB_Pressure.Controls.Add(Me.L_07_1)
        Me.GB_Pressure.Controls.Add(Me.L_08_1)
        Me.GB_Pressure.Controls.Add(Me.L_07_2)
        Me.GB_Pressure.Controls.Add(Me.L_08_0)
        Me.GB_Pressure.Controls.Add(Me.L_07_3)
        Me.GB_Pressure.Controls.Add(Me.L_08_Volt)
        Me.GB_Pressure.Controls.Add(Me.L_07_4)
        Me.GB_Pressure.Controls.Add(Me.L_08_CP)
        Me.GB_Pressure.Controls.Add(Me.L_07_5)
        Me.GB_Pressure.Location = New System.Drawing.Point(3, 156)
        Me.GB_Pressure.Name = "GB_Pressure"
        Me.GB_Pressure.Size = New System.Drawing.Size(890, 205)
        Me.GB_Pressure.TabIndex = 177
        Me.GB_Pressure.TabStop = False
        Me.GB_Pressure.Text = "Pressure"
        '
        'B_ShowOldCalibs
        '
        Me.B_ShowOldCalibs.Location = New System.Drawing.Point(753, 84)
        Me.B_ShowOldCalibs.Name = "B_ShowOldCalibs"
        Me.B_ShowOldCalibs.Size = New System.Drawing.Size(130, 25)
        Me.B_ShowOldCalibs.TabIndex = 178
        Me.B_ShowOldCalibs.Text = "show last calibs"
        Me.B_ShowOldCalibs.UseVisualStyleBackColor = True
        '
        'L_01_Head
        '
        Me.L_01_Head.Location = New System.Drawing.Point(150, 137)
        Me.L_01_Head.Name = "L_01_Head"
        Me.L_01_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_01_Head.TabIndex = 179
        Me.L_01_Head.Text = "Head1"
        Me.L_01_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_02_Head
        '
        Me.L_02_Head.Location = New System.Drawing.Point(200, 137)
        Me.L_02_Head.Name = "L_02_Head"
        Me.L_02_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_02_Head.TabIndex = 180
        Me.L_02_Head.Text = "Head2"
        Me.L_02_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_03_Head
        '
        Me.L_03_Head.Location = New System.Drawing.Point(250, 137)
        Me.L_03_Head.Name = "L_03_Head"
        Me.L_03_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_03_Head.TabIndex = 181
        Me.L_03_Head.Text = "Head3"
        Me.L_03_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_12_Head
        '
        Me.L_12_Head.Location = New System.Drawing.Point(700, 137)
        Me.L_12_Head.Name = "L_12_Head"
        Me.L_12_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_12_Head.TabIndex = 190
        Me.L_12_Head.Text = "Head12"
        Me.L_12_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_04_Head
        '
        Me.L_04_Head.Location = New System.Drawing.Point(300, 137)
        Me.L_04_Head.Name = "L_04_Head"
        Me.L_04_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_04_Head.TabIndex = 182
        Me.L_04_Head.Text = "Head4"
        Me.L_04_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_11_Head
        '
        Me.L_11_Head.Location = New System.Drawing.Point(650, 137)
        Me.L_11_Head.Name = "L_11_Head"
        Me.L_11_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_11_Head.TabIndex = 189
        Me.L_11_Head.Text = "Head11"
        Me.L_11_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_05_Head
        '
        Me.L_05_Head.Location = New System.Drawing.Point(350, 137)
        Me.L_05_Head.Name = "L_05_Head"
        Me.L_05_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_05_Head.TabIndex = 183
        Me.L_05_Head.Text = "Head5"
        Me.L_05_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_10_Head
        '
        Me.L_10_Head.Location = New System.Drawing.Point(600, 137)
        Me.L_10_Head.Name = "L_10_Head"
        Me.L_10_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_10_Head.TabIndex = 188
        Me.L_10_Head.Text = "Head10"
        Me.L_10_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_06_Head
        '
        Me.L_06_Head.Location = New System.Drawing.Point(400, 137)
        Me.L_06_Head.Name = "L_06_Head"
        Me.L_06_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_06_Head.TabIndex = 184
        Me.L_06_Head.Text = "Head6"
        Me.L_06_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_09_Head
        '
        Me.L_09_Head.Location = New System.Drawing.Point(550, 137)
        Me.L_09_Head.Name = "L_09_Head"
        Me.L_09_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_09_Head.TabIndex = 187
        Me.L_09_Head.Text = "Head9"
        Me.L_09_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_07_Head
        '
        Me.L_07_Head.Location = New System.Drawing.Point(450, 137)
        Me.L_07_Head.Name = "L_07_Head"
        Me.L_07_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_07_Head.TabIndex = 185
        Me.L_07_Head.Text = "Head7"
        Me.L_07_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_08_Head
        '
        Me.L_08_Head.Location = New System.Drawing.Point(500, 137)
        Me.L_08_Head.Name = "L_08_Head"
        Me.L_08_Head.Size = New System.Drawing.Size(46, 16)
        Me.L_08_Head.TabIndex = 186
        Me.L_08_Head.Text = "Head8"
        Me.L_08_Head.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TB_Description)
        Me.GroupBox1.Controls.Add(Me.B_load_temp)
        Me.GroupBox1.Controls.Add(Me.B_save_temp)
        Me.GroupBox1.Controls.Add(Me.B_ShowOldCalibs)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(890, 119)
        Me.GroupBox1.TabIndex = 191
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Test Descriptions"
        '
        'F_Cal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(896, 591)
        Me.Controls.Add(Me.L_Legend)
        Me.Controls.Add(Me.L_NoHead)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.L_01_Head)
        Me.Controls.Add(Me.L_02_Head)
        Me.Controls.Add(Me.L_03_Head)
        Me.Controls.Add(Me.L_12_Head)
        Me.Controls.Add(Me.L_04_Head)
        Me.Controls.Add(Me.L_11_Head)
        Me.Controls.Add(Me.L_05_Head)
        Me.Controls.Add(Me.L_10_Head)
        Me.Controls.Add(Me.L_06_Head)
        Me.Controls.Add(Me.L_09_Head)
        Me.Controls.Add(Me.L_07_Head)
        Me.Controls.Add(Me.L_08_Head)
        Me.Controls.Add(Me.GB_Pressure)
        Me.Controls.Add(Me.GB_Volume)
        Me.Controls.Add(Me.B_cancel)
        Me.Controls.Add(Me.B_save_close)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_Cal"
        Me.Text = "Calibration & Validation"
        CType(Me.NUD_CalSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Cal_Elevation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Cal_Temperatur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_SensorRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Volume.ResumeLayout(False)
        Me.GB_Volume.PerformLayout()
        CType(Me.NUD_CalPressure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Pressure.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
