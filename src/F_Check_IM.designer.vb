Partial Class F_Check_IM
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim C1GaugeRange1 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange2 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange3 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange4 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange5 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange6 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange7 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange8 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange9 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange10 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange11 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange12 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange13 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange14 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange15 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange16 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange17 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange18 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange19 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange20 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange21 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange22 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange23 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange24 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange25 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange26 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange27 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange28 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange29 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange30 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange31 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange32 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange33 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange34 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange35 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange36 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange37 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange38 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange39 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange40 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange41 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange42 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange43 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange44 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange45 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange46 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange47 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange48 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange49 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange50 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange51 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange52 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange53 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange54 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange55 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange56 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange57 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange58 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange59 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange60 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange61 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange62 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange63 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange64 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange65 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange66 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange67 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange68 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange69 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange70 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange71 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange72 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange73 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange74 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange75 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange76 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange77 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange78 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange79 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange80 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange81 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange82 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange83 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange84 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange85 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange86 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange87 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange88 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange89 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange90 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange91 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange92 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange93 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange94 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange95 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange96 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange97 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange98 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange99 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange100 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange101 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange102 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange103 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange104 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange105 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange106 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange107 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange108 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange109 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange110 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange111 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange112 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange113 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange114 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange115 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange116 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange117 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange118 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange119 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange120 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange121 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange122 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange123 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange124 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange125 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange126 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange127 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange128 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange129 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange130 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange131 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Dim C1GaugeRange132 As C1.Win.C1Gauge.C1GaugeRange = New C1.Win.C1Gauge.C1GaugeRange
        Me.C1Gauge1 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge01 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge2 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge02 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge3 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge03 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge4 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge04 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge5 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge05 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge6 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge06 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge7 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge07 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge8 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge08 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge9 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge09 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge10 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge10 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge11 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge11 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge12 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge12 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge21 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge21 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge22 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge22 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge23 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge23 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge24 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge24 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge25 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge25 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge26 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge26 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge27 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge27 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge28 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge28 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge29 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge29 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge30 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge30 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge31 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge31 = New C1.Win.C1Gauge.C1LinearGauge
        Me.C1Gauge32 = New C1.Win.C1Gauge.C1Gauge
        Me.C1LinearGauge32 = New C1.Win.C1Gauge.C1LinearGauge
        Me.Label01 = New System.Windows.Forms.Label
        Me.Label02 = New System.Windows.Forms.Label
        Me.Label03 = New System.Windows.Forms.Label
        Me.Label04 = New System.Windows.Forms.Label
        Me.Label05 = New System.Windows.Forms.Label
        Me.Label06 = New System.Windows.Forms.Label
        Me.Label07 = New System.Windows.Forms.Label
        Me.Label08 = New System.Windows.Forms.Label
        Me.Label09 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.L_OL_12 = New System.Windows.Forms.Label
        Me.L_OL_11 = New System.Windows.Forms.Label
        Me.L_OL_10 = New System.Windows.Forms.Label
        Me.L_OL_09 = New System.Windows.Forms.Label
        Me.L_OL_08 = New System.Windows.Forms.Label
        Me.L_OL_07 = New System.Windows.Forms.Label
        Me.L_OL_06 = New System.Windows.Forms.Label
        Me.L_OL_05 = New System.Windows.Forms.Label
        Me.L_OL_04 = New System.Windows.Forms.Label
        Me.L_OL_03 = New System.Windows.Forms.Label
        Me.L_OL_02 = New System.Windows.Forms.Label
        Me.L_OL_01 = New System.Windows.Forms.Label
        Me.L_OM_12 = New System.Windows.Forms.Label
        Me.L_OM_11 = New System.Windows.Forms.Label
        Me.L_OM_10 = New System.Windows.Forms.Label
        Me.L_OM_09 = New System.Windows.Forms.Label
        Me.L_OM_08 = New System.Windows.Forms.Label
        Me.L_OM_07 = New System.Windows.Forms.Label
        Me.L_OM_06 = New System.Windows.Forms.Label
        Me.L_OM_05 = New System.Windows.Forms.Label
        Me.L_OM_04 = New System.Windows.Forms.Label
        Me.L_OM_03 = New System.Windows.Forms.Label
        Me.L_OM_02 = New System.Windows.Forms.Label
        Me.L_OM_01 = New System.Windows.Forms.Label
        Me.L_OR_12 = New System.Windows.Forms.Label
        Me.L_OR_11 = New System.Windows.Forms.Label
        Me.L_OR_10 = New System.Windows.Forms.Label
        Me.L_OR_09 = New System.Windows.Forms.Label
        Me.L_OR_08 = New System.Windows.Forms.Label
        Me.L_OR_07 = New System.Windows.Forms.Label
        Me.L_OR_06 = New System.Windows.Forms.Label
        Me.L_OR_05 = New System.Windows.Forms.Label
        Me.L_OR_04 = New System.Windows.Forms.Label
        Me.L_OR_03 = New System.Windows.Forms.Label
        Me.L_OR_02 = New System.Windows.Forms.Label
        Me.L_OR_01 = New System.Windows.Forms.Label
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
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
        CType(Me.C1Gauge21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Gauge32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1Gauge1
        '
        Me.C1Gauge1.FramesPerSecond = 20
        Me.C1Gauge1.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge01})
        Me.C1Gauge1.Location = New System.Drawing.Point(12, 12)
        Me.C1Gauge1.Name = "C1Gauge1"
        Me.C1Gauge1.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge1.TabIndex = 0
        Me.C1Gauge1.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge01
        '
        Me.C1LinearGauge01.AxisLength = 0.92
        Me.C1LinearGauge01.AxisStart = 0.04
        Me.C1LinearGauge01.BaseFactor = 0.3
        Me.C1LinearGauge01.BaseOrigin = 0
        C1GaugeRange1.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange1.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange1.From = 207
        C1GaugeRange1.Location = 50
        C1GaugeRange1.Location2 = 50
        C1GaugeRange1.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange1.Width = 100
        C1GaugeRange1.Width2 = 100
        C1GaugeRange2.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange2.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange2.From = 166
        C1GaugeRange2.Location = 50
        C1GaugeRange2.Location2 = 50
        C1GaugeRange2.To = 207
        C1GaugeRange2.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange2.Width = 100
        C1GaugeRange2.Width2 = 100
        C1GaugeRange3.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange3.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange3.From = 127
        C1GaugeRange3.Location = 50
        C1GaugeRange3.Location2 = 50
        C1GaugeRange3.To = 166
        C1GaugeRange3.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange3.Width = 100
        C1GaugeRange3.Width2 = 100
        C1GaugeRange4.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange4.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange4.From = 50
        C1GaugeRange4.Location = 50
        C1GaugeRange4.Location2 = 50
        C1GaugeRange4.To = 127
        C1GaugeRange4.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange4.Width = 100
        C1GaugeRange4.Width2 = 100
        C1GaugeRange5.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange5.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange5.Location = 50
        C1GaugeRange5.Location2 = 50
        C1GaugeRange5.To = 50
        C1GaugeRange5.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange5.Width = 100
        C1GaugeRange5.Width2 = 100
        Me.C1LinearGauge01.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange1, C1GaugeRange2, C1GaugeRange3, C1GaugeRange4, C1GaugeRange5})
        Me.C1LinearGauge01.IsReversed = True
        Me.C1LinearGauge01.Maximum = 255
        Me.C1LinearGauge01.Name = "C1LinearGauge01"
        Me.C1LinearGauge01.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge01.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge01.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge01.Pointer.Length = 100
        Me.C1LinearGauge01.Pointer.Offset = 0
        Me.C1LinearGauge01.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge01.Pointer.Width = 40
        Me.C1LinearGauge01.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge01.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge2
        '
        Me.C1Gauge2.FramesPerSecond = 20
        Me.C1Gauge2.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge02})
        Me.C1Gauge2.Location = New System.Drawing.Point(62, 12)
        Me.C1Gauge2.Name = "C1Gauge2"
        Me.C1Gauge2.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge2.TabIndex = 1
        Me.C1Gauge2.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge02
        '
        Me.C1LinearGauge02.AxisLength = 0.92
        Me.C1LinearGauge02.AxisStart = 0.04
        Me.C1LinearGauge02.BaseFactor = 0.3
        Me.C1LinearGauge02.BaseOrigin = 0
        C1GaugeRange6.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange6.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange6.From = 166
        C1GaugeRange6.Location = 50
        C1GaugeRange6.Location2 = 50
        C1GaugeRange6.To = 207
        C1GaugeRange6.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange6.Width = 100
        C1GaugeRange6.Width2 = 100
        C1GaugeRange7.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange7.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange7.From = 127
        C1GaugeRange7.Location = 50
        C1GaugeRange7.Location2 = 50
        C1GaugeRange7.To = 166
        C1GaugeRange7.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange7.Width = 100
        C1GaugeRange7.Width2 = 100
        C1GaugeRange8.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange8.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange8.From = 207
        C1GaugeRange8.Location = 50
        C1GaugeRange8.Location2 = 50
        C1GaugeRange8.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange8.Width = 100
        C1GaugeRange8.Width2 = 100
        C1GaugeRange9.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange9.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange9.Location = 50
        C1GaugeRange9.Location2 = 50
        C1GaugeRange9.To = 50
        C1GaugeRange9.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange9.Width = 100
        C1GaugeRange9.Width2 = 100
        C1GaugeRange10.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange10.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange10.From = 50
        C1GaugeRange10.Location = 50
        C1GaugeRange10.Location2 = 50
        C1GaugeRange10.To = 127
        C1GaugeRange10.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange10.Width = 100
        C1GaugeRange10.Width2 = 100
        Me.C1LinearGauge02.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange6, C1GaugeRange7, C1GaugeRange8, C1GaugeRange9, C1GaugeRange10})
        Me.C1LinearGauge02.IsReversed = True
        Me.C1LinearGauge02.Maximum = 255
        Me.C1LinearGauge02.Name = "C1LinearGauge02"
        Me.C1LinearGauge02.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge02.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge02.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge02.Pointer.Length = 100
        Me.C1LinearGauge02.Pointer.Offset = 0
        Me.C1LinearGauge02.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge02.Pointer.Width = 40
        Me.C1LinearGauge02.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge02.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge3
        '
        Me.C1Gauge3.FramesPerSecond = 20
        Me.C1Gauge3.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge03})
        Me.C1Gauge3.Location = New System.Drawing.Point(112, 12)
        Me.C1Gauge3.Name = "C1Gauge3"
        Me.C1Gauge3.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge3.TabIndex = 2
        Me.C1Gauge3.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge03
        '
        Me.C1LinearGauge03.AxisLength = 0.92
        Me.C1LinearGauge03.AxisStart = 0.04
        Me.C1LinearGauge03.BaseFactor = 0.3
        Me.C1LinearGauge03.BaseOrigin = 0
        C1GaugeRange11.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange11.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange11.From = 166
        C1GaugeRange11.Location = 50
        C1GaugeRange11.Location2 = 50
        C1GaugeRange11.To = 207
        C1GaugeRange11.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange11.Width = 100
        C1GaugeRange11.Width2 = 100
        C1GaugeRange12.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange12.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange12.From = 127
        C1GaugeRange12.Location = 50
        C1GaugeRange12.Location2 = 50
        C1GaugeRange12.To = 166
        C1GaugeRange12.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange12.Width = 100
        C1GaugeRange12.Width2 = 100
        C1GaugeRange13.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange13.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange13.From = 207
        C1GaugeRange13.Location = 50
        C1GaugeRange13.Location2 = 50
        C1GaugeRange13.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange13.Width = 100
        C1GaugeRange13.Width2 = 100
        C1GaugeRange14.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange14.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange14.Location = 50
        C1GaugeRange14.Location2 = 50
        C1GaugeRange14.To = 50
        C1GaugeRange14.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange14.Width = 100
        C1GaugeRange14.Width2 = 100
        C1GaugeRange15.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange15.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange15.From = 50
        C1GaugeRange15.Location = 50
        C1GaugeRange15.Location2 = 50
        C1GaugeRange15.To = 127
        C1GaugeRange15.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange15.Width = 100
        C1GaugeRange15.Width2 = 100
        Me.C1LinearGauge03.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange11, C1GaugeRange12, C1GaugeRange13, C1GaugeRange14, C1GaugeRange15})
        Me.C1LinearGauge03.IsReversed = True
        Me.C1LinearGauge03.Maximum = 255
        Me.C1LinearGauge03.Name = "C1LinearGauge03"
        Me.C1LinearGauge03.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge03.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge03.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge03.Pointer.Length = 100
        Me.C1LinearGauge03.Pointer.Offset = 0
        Me.C1LinearGauge03.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge03.Pointer.Width = 40
        Me.C1LinearGauge03.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge03.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge4
        '
        Me.C1Gauge4.FramesPerSecond = 20
        Me.C1Gauge4.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge04})
        Me.C1Gauge4.Location = New System.Drawing.Point(162, 12)
        Me.C1Gauge4.Name = "C1Gauge4"
        Me.C1Gauge4.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge4.TabIndex = 3
        Me.C1Gauge4.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge04
        '
        Me.C1LinearGauge04.AxisLength = 0.92
        Me.C1LinearGauge04.AxisStart = 0.04
        Me.C1LinearGauge04.BaseFactor = 0.3
        Me.C1LinearGauge04.BaseOrigin = 0
        C1GaugeRange16.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange16.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange16.From = 166
        C1GaugeRange16.Location = 50
        C1GaugeRange16.Location2 = 50
        C1GaugeRange16.To = 207
        C1GaugeRange16.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange16.Width = 100
        C1GaugeRange16.Width2 = 100
        C1GaugeRange17.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange17.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange17.From = 127
        C1GaugeRange17.Location = 50
        C1GaugeRange17.Location2 = 50
        C1GaugeRange17.To = 166
        C1GaugeRange17.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange17.Width = 100
        C1GaugeRange17.Width2 = 100
        C1GaugeRange18.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange18.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange18.From = 207
        C1GaugeRange18.Location = 50
        C1GaugeRange18.Location2 = 50
        C1GaugeRange18.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange18.Width = 100
        C1GaugeRange18.Width2 = 100
        C1GaugeRange19.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange19.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange19.Location = 50
        C1GaugeRange19.Location2 = 50
        C1GaugeRange19.To = 50
        C1GaugeRange19.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange19.Width = 100
        C1GaugeRange19.Width2 = 100
        C1GaugeRange20.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange20.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange20.From = 50
        C1GaugeRange20.Location = 50
        C1GaugeRange20.Location2 = 50
        C1GaugeRange20.To = 127
        C1GaugeRange20.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange20.Width = 100
        C1GaugeRange20.Width2 = 100
        Me.C1LinearGauge04.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange16, C1GaugeRange17, C1GaugeRange18, C1GaugeRange19, C1GaugeRange20})
        Me.C1LinearGauge04.IsReversed = True
        Me.C1LinearGauge04.Maximum = 255
        Me.C1LinearGauge04.Name = "C1LinearGauge04"
        Me.C1LinearGauge04.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge04.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge04.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge04.Pointer.Length = 100
        Me.C1LinearGauge04.Pointer.Offset = 0
        Me.C1LinearGauge04.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge04.Pointer.Width = 40
        Me.C1LinearGauge04.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge04.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge5
        '
        Me.C1Gauge5.FramesPerSecond = 20
        Me.C1Gauge5.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge05})
        Me.C1Gauge5.Location = New System.Drawing.Point(212, 12)
        Me.C1Gauge5.Name = "C1Gauge5"
        Me.C1Gauge5.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge5.TabIndex = 4
        Me.C1Gauge5.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge05
        '
        Me.C1LinearGauge05.AxisLength = 0.92
        Me.C1LinearGauge05.AxisStart = 0.04
        Me.C1LinearGauge05.BaseFactor = 0.3
        Me.C1LinearGauge05.BaseOrigin = 0
        C1GaugeRange21.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange21.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange21.From = 166
        C1GaugeRange21.Location = 50
        C1GaugeRange21.Location2 = 50
        C1GaugeRange21.To = 207
        C1GaugeRange21.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange21.Width = 100
        C1GaugeRange21.Width2 = 100
        C1GaugeRange22.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange22.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange22.From = 127
        C1GaugeRange22.Location = 50
        C1GaugeRange22.Location2 = 50
        C1GaugeRange22.To = 166
        C1GaugeRange22.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange22.Width = 100
        C1GaugeRange22.Width2 = 100
        C1GaugeRange23.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange23.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange23.From = 207
        C1GaugeRange23.Location = 50
        C1GaugeRange23.Location2 = 50
        C1GaugeRange23.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange23.Width = 100
        C1GaugeRange23.Width2 = 100
        C1GaugeRange24.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange24.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange24.Location = 50
        C1GaugeRange24.Location2 = 50
        C1GaugeRange24.To = 50
        C1GaugeRange24.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange24.Width = 100
        C1GaugeRange24.Width2 = 100
        C1GaugeRange25.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange25.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange25.From = 50
        C1GaugeRange25.Location = 50
        C1GaugeRange25.Location2 = 50
        C1GaugeRange25.To = 127
        C1GaugeRange25.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange25.Width = 100
        C1GaugeRange25.Width2 = 100
        Me.C1LinearGauge05.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange21, C1GaugeRange22, C1GaugeRange23, C1GaugeRange24, C1GaugeRange25})
        Me.C1LinearGauge05.IsReversed = True
        Me.C1LinearGauge05.Maximum = 255
        Me.C1LinearGauge05.Name = "C1LinearGauge05"
        Me.C1LinearGauge05.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge05.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge05.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge05.Pointer.Length = 100
        Me.C1LinearGauge05.Pointer.Offset = 0
        Me.C1LinearGauge05.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge05.Pointer.Width = 40
        Me.C1LinearGauge05.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge05.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge6
        '
        Me.C1Gauge6.FramesPerSecond = 20
        Me.C1Gauge6.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge06})
        Me.C1Gauge6.Location = New System.Drawing.Point(262, 12)
        Me.C1Gauge6.Name = "C1Gauge6"
        Me.C1Gauge6.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge6.TabIndex = 5
        Me.C1Gauge6.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge06
        '
        Me.C1LinearGauge06.AxisLength = 0.92
        Me.C1LinearGauge06.AxisStart = 0.04
        Me.C1LinearGauge06.BaseFactor = 0.3
        Me.C1LinearGauge06.BaseOrigin = 0
        C1GaugeRange26.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange26.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange26.From = 166
        C1GaugeRange26.Location = 50
        C1GaugeRange26.Location2 = 50
        C1GaugeRange26.To = 207
        C1GaugeRange26.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange26.Width = 100
        C1GaugeRange26.Width2 = 100
        C1GaugeRange27.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange27.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange27.From = 127
        C1GaugeRange27.Location = 50
        C1GaugeRange27.Location2 = 50
        C1GaugeRange27.To = 166
        C1GaugeRange27.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange27.Width = 100
        C1GaugeRange27.Width2 = 100
        C1GaugeRange28.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange28.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange28.From = 207
        C1GaugeRange28.Location = 50
        C1GaugeRange28.Location2 = 50
        C1GaugeRange28.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange28.Width = 100
        C1GaugeRange28.Width2 = 100
        C1GaugeRange29.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange29.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange29.Location = 50
        C1GaugeRange29.Location2 = 50
        C1GaugeRange29.To = 50
        C1GaugeRange29.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange29.Width = 100
        C1GaugeRange29.Width2 = 100
        C1GaugeRange30.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange30.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange30.From = 50
        C1GaugeRange30.Location = 50
        C1GaugeRange30.Location2 = 50
        C1GaugeRange30.To = 127
        C1GaugeRange30.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange30.Width = 100
        C1GaugeRange30.Width2 = 100
        Me.C1LinearGauge06.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange26, C1GaugeRange27, C1GaugeRange28, C1GaugeRange29, C1GaugeRange30})
        Me.C1LinearGauge06.IsReversed = True
        Me.C1LinearGauge06.Maximum = 255
        Me.C1LinearGauge06.Name = "C1LinearGauge06"
        Me.C1LinearGauge06.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge06.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge06.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge06.Pointer.Length = 100
        Me.C1LinearGauge06.Pointer.Offset = 0
        Me.C1LinearGauge06.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge06.Pointer.Width = 40
        Me.C1LinearGauge06.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge06.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge7
        '
        Me.C1Gauge7.FramesPerSecond = 20
        Me.C1Gauge7.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge07})
        Me.C1Gauge7.Location = New System.Drawing.Point(312, 12)
        Me.C1Gauge7.Name = "C1Gauge7"
        Me.C1Gauge7.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge7.TabIndex = 6
        Me.C1Gauge7.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge07
        '
        Me.C1LinearGauge07.AxisLength = 0.92
        Me.C1LinearGauge07.AxisStart = 0.04
        Me.C1LinearGauge07.BaseFactor = 0.3
        Me.C1LinearGauge07.BaseOrigin = 0
        C1GaugeRange31.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange31.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange31.From = 166
        C1GaugeRange31.Location = 50
        C1GaugeRange31.Location2 = 50
        C1GaugeRange31.To = 207
        C1GaugeRange31.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange31.Width = 100
        C1GaugeRange31.Width2 = 100
        C1GaugeRange32.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange32.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange32.From = 127
        C1GaugeRange32.Location = 50
        C1GaugeRange32.Location2 = 50
        C1GaugeRange32.To = 166
        C1GaugeRange32.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange32.Width = 100
        C1GaugeRange32.Width2 = 100
        C1GaugeRange33.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange33.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange33.From = 207
        C1GaugeRange33.Location = 50
        C1GaugeRange33.Location2 = 50
        C1GaugeRange33.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange33.Width = 100
        C1GaugeRange33.Width2 = 100
        C1GaugeRange34.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange34.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange34.Location = 50
        C1GaugeRange34.Location2 = 50
        C1GaugeRange34.To = 50
        C1GaugeRange34.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange34.Width = 100
        C1GaugeRange34.Width2 = 100
        C1GaugeRange35.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange35.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange35.From = 50
        C1GaugeRange35.Location = 50
        C1GaugeRange35.Location2 = 50
        C1GaugeRange35.To = 127
        C1GaugeRange35.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange35.Width = 100
        C1GaugeRange35.Width2 = 100
        Me.C1LinearGauge07.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange31, C1GaugeRange32, C1GaugeRange33, C1GaugeRange34, C1GaugeRange35})
        Me.C1LinearGauge07.IsReversed = True
        Me.C1LinearGauge07.Maximum = 255
        Me.C1LinearGauge07.Name = "C1LinearGauge07"
        Me.C1LinearGauge07.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge07.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge07.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge07.Pointer.Length = 100
        Me.C1LinearGauge07.Pointer.Offset = 0
        Me.C1LinearGauge07.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge07.Pointer.Width = 40
        Me.C1LinearGauge07.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge07.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge8
        '
        Me.C1Gauge8.FramesPerSecond = 20
        Me.C1Gauge8.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge08})
        Me.C1Gauge8.Location = New System.Drawing.Point(362, 12)
        Me.C1Gauge8.Name = "C1Gauge8"
        Me.C1Gauge8.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge8.TabIndex = 7
        Me.C1Gauge8.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge08
        '
        Me.C1LinearGauge08.AxisLength = 0.92
        Me.C1LinearGauge08.AxisStart = 0.04
        Me.C1LinearGauge08.BaseFactor = 0.3
        Me.C1LinearGauge08.BaseOrigin = 0
        C1GaugeRange36.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange36.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange36.From = 166
        C1GaugeRange36.Location = 50
        C1GaugeRange36.Location2 = 50
        C1GaugeRange36.To = 207
        C1GaugeRange36.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange36.Width = 100
        C1GaugeRange36.Width2 = 100
        C1GaugeRange37.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange37.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange37.From = 127
        C1GaugeRange37.Location = 50
        C1GaugeRange37.Location2 = 50
        C1GaugeRange37.To = 166
        C1GaugeRange37.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange37.Width = 100
        C1GaugeRange37.Width2 = 100
        C1GaugeRange38.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange38.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange38.From = 207
        C1GaugeRange38.Location = 50
        C1GaugeRange38.Location2 = 50
        C1GaugeRange38.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange38.Width = 100
        C1GaugeRange38.Width2 = 100
        C1GaugeRange39.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange39.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange39.Location = 50
        C1GaugeRange39.Location2 = 50
        C1GaugeRange39.To = 50
        C1GaugeRange39.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange39.Width = 100
        C1GaugeRange39.Width2 = 100
        C1GaugeRange40.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange40.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange40.From = 50
        C1GaugeRange40.Location = 50
        C1GaugeRange40.Location2 = 50
        C1GaugeRange40.To = 127
        C1GaugeRange40.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange40.Width = 100
        C1GaugeRange40.Width2 = 100
        Me.C1LinearGauge08.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange36, C1GaugeRange37, C1GaugeRange38, C1GaugeRange39, C1GaugeRange40})
        Me.C1LinearGauge08.IsReversed = True
        Me.C1LinearGauge08.Maximum = 255
        Me.C1LinearGauge08.Name = "C1LinearGauge08"
        Me.C1LinearGauge08.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge08.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge08.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge08.Pointer.Length = 100
        Me.C1LinearGauge08.Pointer.Offset = 0
        Me.C1LinearGauge08.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge08.Pointer.Width = 40
        Me.C1LinearGauge08.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge08.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge9
        '
        Me.C1Gauge9.FramesPerSecond = 20
        Me.C1Gauge9.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge09})
        Me.C1Gauge9.Location = New System.Drawing.Point(412, 12)
        Me.C1Gauge9.Name = "C1Gauge9"
        Me.C1Gauge9.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge9.TabIndex = 8
        Me.C1Gauge9.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge09
        '
        Me.C1LinearGauge09.AxisLength = 0.92
        Me.C1LinearGauge09.AxisStart = 0.04
        Me.C1LinearGauge09.BaseFactor = 0.3
        Me.C1LinearGauge09.BaseOrigin = 0
        C1GaugeRange41.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange41.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange41.From = 166
        C1GaugeRange41.Location = 50
        C1GaugeRange41.Location2 = 50
        C1GaugeRange41.To = 207
        C1GaugeRange41.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange41.Width = 100
        C1GaugeRange41.Width2 = 100
        C1GaugeRange42.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange42.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange42.From = 127
        C1GaugeRange42.Location = 50
        C1GaugeRange42.Location2 = 50
        C1GaugeRange42.To = 166
        C1GaugeRange42.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange42.Width = 100
        C1GaugeRange42.Width2 = 100
        C1GaugeRange43.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange43.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange43.From = 207
        C1GaugeRange43.Location = 50
        C1GaugeRange43.Location2 = 50
        C1GaugeRange43.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange43.Width = 100
        C1GaugeRange43.Width2 = 100
        C1GaugeRange44.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange44.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange44.Location = 50
        C1GaugeRange44.Location2 = 50
        C1GaugeRange44.To = 50
        C1GaugeRange44.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange44.Width = 100
        C1GaugeRange44.Width2 = 100
        C1GaugeRange45.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange45.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange45.From = 50
        C1GaugeRange45.Location = 50
        C1GaugeRange45.Location2 = 50
        C1GaugeRange45.To = 127
        C1GaugeRange45.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange45.Width = 100
        C1GaugeRange45.Width2 = 100
        Me.C1LinearGauge09.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange41, C1GaugeRange42, C1GaugeRange43, C1GaugeRange44, C1GaugeRange45})
        Me.C1LinearGauge09.IsReversed = True
        Me.C1LinearGauge09.Maximum = 255
        Me.C1LinearGauge09.Name = "C1LinearGauge09"
        Me.C1LinearGauge09.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge09.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge09.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge09.Pointer.Length = 100
        Me.C1LinearGauge09.Pointer.Offset = 0
        Me.C1LinearGauge09.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge09.Pointer.Width = 40
        Me.C1LinearGauge09.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge09.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge10
        '
        Me.C1Gauge10.FramesPerSecond = 20
        Me.C1Gauge10.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge10})
        Me.C1Gauge10.Location = New System.Drawing.Point(462, 12)
        Me.C1Gauge10.Name = "C1Gauge10"
        Me.C1Gauge10.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge10.TabIndex = 9
        Me.C1Gauge10.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge10
        '
        Me.C1LinearGauge10.AxisLength = 0.92
        Me.C1LinearGauge10.AxisStart = 0.04
        Me.C1LinearGauge10.BaseFactor = 0.3
        Me.C1LinearGauge10.BaseOrigin = 0
        C1GaugeRange46.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange46.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange46.From = 166
        C1GaugeRange46.Location = 50
        C1GaugeRange46.Location2 = 50
        C1GaugeRange46.To = 207
        C1GaugeRange46.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange46.Width = 100
        C1GaugeRange46.Width2 = 100
        C1GaugeRange47.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange47.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange47.From = 127
        C1GaugeRange47.Location = 50
        C1GaugeRange47.Location2 = 50
        C1GaugeRange47.To = 166
        C1GaugeRange47.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange47.Width = 100
        C1GaugeRange47.Width2 = 100
        C1GaugeRange48.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange48.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange48.From = 207
        C1GaugeRange48.Location = 50
        C1GaugeRange48.Location2 = 50
        C1GaugeRange48.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange48.Width = 100
        C1GaugeRange48.Width2 = 100
        C1GaugeRange49.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange49.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange49.Location = 50
        C1GaugeRange49.Location2 = 50
        C1GaugeRange49.To = 50
        C1GaugeRange49.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange49.Width = 100
        C1GaugeRange49.Width2 = 100
        C1GaugeRange50.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange50.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange50.From = 50
        C1GaugeRange50.Location = 50
        C1GaugeRange50.Location2 = 50
        C1GaugeRange50.To = 127
        C1GaugeRange50.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange50.Width = 100
        C1GaugeRange50.Width2 = 100
        Me.C1LinearGauge10.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange46, C1GaugeRange47, C1GaugeRange48, C1GaugeRange49, C1GaugeRange50})
        Me.C1LinearGauge10.IsReversed = True
        Me.C1LinearGauge10.Maximum = 255
        Me.C1LinearGauge10.Name = "C1LinearGauge10"
        Me.C1LinearGauge10.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge10.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge10.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge10.Pointer.Length = 100
        Me.C1LinearGauge10.Pointer.Offset = 0
        Me.C1LinearGauge10.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge10.Pointer.Width = 40
        Me.C1LinearGauge10.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge10.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge11
        '
        Me.C1Gauge11.FramesPerSecond = 20
        Me.C1Gauge11.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge11})
        Me.C1Gauge11.Location = New System.Drawing.Point(512, 12)
        Me.C1Gauge11.Name = "C1Gauge11"
        Me.C1Gauge11.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge11.TabIndex = 10
        Me.C1Gauge11.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge11
        '
        Me.C1LinearGauge11.AxisLength = 0.92
        Me.C1LinearGauge11.AxisStart = 0.04
        Me.C1LinearGauge11.BaseFactor = 0.3
        Me.C1LinearGauge11.BaseOrigin = 0
        C1GaugeRange51.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange51.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange51.From = 166
        C1GaugeRange51.Location = 50
        C1GaugeRange51.Location2 = 50
        C1GaugeRange51.To = 207
        C1GaugeRange51.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange51.Width = 100
        C1GaugeRange51.Width2 = 100
        C1GaugeRange52.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange52.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange52.From = 127
        C1GaugeRange52.Location = 50
        C1GaugeRange52.Location2 = 50
        C1GaugeRange52.To = 166
        C1GaugeRange52.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange52.Width = 100
        C1GaugeRange52.Width2 = 100
        C1GaugeRange53.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange53.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange53.From = 207
        C1GaugeRange53.Location = 50
        C1GaugeRange53.Location2 = 50
        C1GaugeRange53.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange53.Width = 100
        C1GaugeRange53.Width2 = 100
        C1GaugeRange54.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange54.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange54.Location = 50
        C1GaugeRange54.Location2 = 50
        C1GaugeRange54.To = 50
        C1GaugeRange54.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange54.Width = 100
        C1GaugeRange54.Width2 = 100
        C1GaugeRange55.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange55.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange55.From = 50
        C1GaugeRange55.Location = 50
        C1GaugeRange55.Location2 = 50
        C1GaugeRange55.To = 127
        C1GaugeRange55.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange55.Width = 100
        C1GaugeRange55.Width2 = 100
        Me.C1LinearGauge11.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange51, C1GaugeRange52, C1GaugeRange53, C1GaugeRange54, C1GaugeRange55})
        Me.C1LinearGauge11.IsReversed = True
        Me.C1LinearGauge11.Maximum = 255
        Me.C1LinearGauge11.Name = "C1LinearGauge11"
        Me.C1LinearGauge11.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge11.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge11.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge11.Pointer.Length = 100
        Me.C1LinearGauge11.Pointer.Offset = 0
        Me.C1LinearGauge11.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge11.Pointer.Width = 40
        Me.C1LinearGauge11.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge11.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge12
        '
        Me.C1Gauge12.FramesPerSecond = 20
        Me.C1Gauge12.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge12})
        Me.C1Gauge12.Location = New System.Drawing.Point(562, 12)
        Me.C1Gauge12.Name = "C1Gauge12"
        Me.C1Gauge12.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge12.TabIndex = 11
        Me.C1Gauge12.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge12
        '
        Me.C1LinearGauge12.AxisLength = 0.92
        Me.C1LinearGauge12.AxisStart = 0.04
        Me.C1LinearGauge12.BaseFactor = 0.3
        Me.C1LinearGauge12.BaseOrigin = 0
        C1GaugeRange56.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange56.Filling.Color = System.Drawing.Color.Lime
        C1GaugeRange56.From = 166
        C1GaugeRange56.Location = 50
        C1GaugeRange56.Location2 = 50
        C1GaugeRange56.To = 207
        C1GaugeRange56.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange56.Width = 100
        C1GaugeRange56.Width2 = 100
        C1GaugeRange57.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange57.Filling.Color = System.Drawing.Color.Red
        C1GaugeRange57.From = 127
        C1GaugeRange57.Location = 50
        C1GaugeRange57.Location2 = 50
        C1GaugeRange57.To = 166
        C1GaugeRange57.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange57.Width = 100
        C1GaugeRange57.Width2 = 100
        C1GaugeRange58.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange58.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange58.From = 207
        C1GaugeRange58.Location = 50
        C1GaugeRange58.Location2 = 50
        C1GaugeRange58.ViewTag = CType(741774628525849801, Long)
        C1GaugeRange58.Width = 100
        C1GaugeRange58.Width2 = 100
        C1GaugeRange59.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange59.Filling.Color = System.Drawing.Color.Gray
        C1GaugeRange59.Location = 50
        C1GaugeRange59.Location2 = 50
        C1GaugeRange59.To = 50
        C1GaugeRange59.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange59.Width = 100
        C1GaugeRange59.Width2 = 100
        C1GaugeRange60.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange60.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        C1GaugeRange60.From = 50
        C1GaugeRange60.Location = 50
        C1GaugeRange60.Location2 = 50
        C1GaugeRange60.To = 127
        C1GaugeRange60.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange60.Width = 100
        C1GaugeRange60.Width2 = 100
        Me.C1LinearGauge12.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange56, C1GaugeRange57, C1GaugeRange58, C1GaugeRange59, C1GaugeRange60})
        Me.C1LinearGauge12.IsReversed = True
        Me.C1LinearGauge12.Maximum = 255
        Me.C1LinearGauge12.Name = "C1LinearGauge12"
        Me.C1LinearGauge12.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge12.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge12.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge12.Pointer.Length = 100
        Me.C1LinearGauge12.Pointer.Offset = 0
        Me.C1LinearGauge12.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge12.Pointer.Width = 40
        Me.C1LinearGauge12.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge12.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge21
        '
        Me.C1Gauge21.FramesPerSecond = 20
        Me.C1Gauge21.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge21})
        Me.C1Gauge21.Location = New System.Drawing.Point(12, 356)
        Me.C1Gauge21.Name = "C1Gauge21"
        Me.C1Gauge21.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge21.TabIndex = 12
        Me.C1Gauge21.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge21
        '
        Me.C1LinearGauge21.AxisLength = 0.92
        Me.C1LinearGauge21.AxisStart = 0.04
        Me.C1LinearGauge21.BaseFactor = 0.3
        Me.C1LinearGauge21.BaseOrigin = 0
        C1GaugeRange61.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange61.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange61.From = 3900
        C1GaugeRange61.Location = 50
        C1GaugeRange61.Location2 = 50
        C1GaugeRange61.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange61.Width = 100
        C1GaugeRange61.Width2 = 100
        C1GaugeRange62.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange62.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange62.From = 3100
        C1GaugeRange62.Location = 50
        C1GaugeRange62.Location2 = 50
        C1GaugeRange62.To = 3300
        C1GaugeRange62.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange62.Width = 100
        C1GaugeRange62.Width2 = 100
        C1GaugeRange63.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange63.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange63.From = 2300
        C1GaugeRange63.Location = 50
        C1GaugeRange63.Location2 = 50
        C1GaugeRange63.To = 2500
        C1GaugeRange63.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange63.Width = 100
        C1GaugeRange63.Width2 = 100
        C1GaugeRange64.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange64.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange64.From = 1500
        C1GaugeRange64.Location = 50
        C1GaugeRange64.Location2 = 50
        C1GaugeRange64.To = 1700
        C1GaugeRange64.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange64.Width = 100
        C1GaugeRange64.Width2 = 100
        C1GaugeRange65.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange65.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange65.From = 700
        C1GaugeRange65.Location = 50
        C1GaugeRange65.Location2 = 50
        C1GaugeRange65.To = 900
        C1GaugeRange65.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange65.Width = 100
        C1GaugeRange65.Width2 = 100
        C1GaugeRange66.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange66.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange66.Location = 50
        C1GaugeRange66.Location2 = 50
        C1GaugeRange66.To = 100
        C1GaugeRange66.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange66.Width = 100
        C1GaugeRange66.Width2 = 100
        Me.C1LinearGauge21.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange61, C1GaugeRange62, C1GaugeRange63, C1GaugeRange64, C1GaugeRange65, C1GaugeRange66})
        Me.C1LinearGauge21.IsReversed = True
        Me.C1LinearGauge21.Maximum = 4095
        Me.C1LinearGauge21.Name = "C1LinearGauge21"
        Me.C1LinearGauge21.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge21.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge21.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge21.Pointer.Length = 100
        Me.C1LinearGauge21.Pointer.Offset = 0
        Me.C1LinearGauge21.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge21.Pointer.Width = 40
        Me.C1LinearGauge21.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge21.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge22
        '
        Me.C1Gauge22.FramesPerSecond = 20
        Me.C1Gauge22.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge22})
        Me.C1Gauge22.Location = New System.Drawing.Point(62, 356)
        Me.C1Gauge22.Name = "C1Gauge22"
        Me.C1Gauge22.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge22.TabIndex = 13
        Me.C1Gauge22.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge22
        '
        Me.C1LinearGauge22.AxisLength = 0.92
        Me.C1LinearGauge22.AxisStart = 0.04
        Me.C1LinearGauge22.BaseFactor = 0.3
        Me.C1LinearGauge22.BaseOrigin = 0
        C1GaugeRange67.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange67.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange67.From = 3900
        C1GaugeRange67.Location = 50
        C1GaugeRange67.Location2 = 50
        C1GaugeRange67.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange67.Width = 100
        C1GaugeRange67.Width2 = 100
        C1GaugeRange68.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange68.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange68.From = 3100
        C1GaugeRange68.Location = 50
        C1GaugeRange68.Location2 = 50
        C1GaugeRange68.To = 3300
        C1GaugeRange68.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange68.Width = 100
        C1GaugeRange68.Width2 = 100
        C1GaugeRange69.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange69.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange69.From = 2300
        C1GaugeRange69.Location = 50
        C1GaugeRange69.Location2 = 50
        C1GaugeRange69.To = 2500
        C1GaugeRange69.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange69.Width = 100
        C1GaugeRange69.Width2 = 100
        C1GaugeRange70.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange70.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange70.From = 1500
        C1GaugeRange70.Location = 50
        C1GaugeRange70.Location2 = 50
        C1GaugeRange70.To = 1700
        C1GaugeRange70.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange70.Width = 100
        C1GaugeRange70.Width2 = 100
        C1GaugeRange71.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange71.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange71.From = 700
        C1GaugeRange71.Location = 50
        C1GaugeRange71.Location2 = 50
        C1GaugeRange71.To = 900
        C1GaugeRange71.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange71.Width = 100
        C1GaugeRange71.Width2 = 100
        C1GaugeRange72.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange72.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange72.Location = 50
        C1GaugeRange72.Location2 = 50
        C1GaugeRange72.To = 100
        C1GaugeRange72.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange72.Width = 100
        C1GaugeRange72.Width2 = 100
        Me.C1LinearGauge22.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange67, C1GaugeRange68, C1GaugeRange69, C1GaugeRange70, C1GaugeRange71, C1GaugeRange72})
        Me.C1LinearGauge22.IsReversed = True
        Me.C1LinearGauge22.Maximum = 4095
        Me.C1LinearGauge22.Name = "C1LinearGauge22"
        Me.C1LinearGauge22.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge22.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge22.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge22.Pointer.Length = 100
        Me.C1LinearGauge22.Pointer.Offset = 0
        Me.C1LinearGauge22.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge22.Pointer.Width = 40
        Me.C1LinearGauge22.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge22.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge23
        '
        Me.C1Gauge23.FramesPerSecond = 20
        Me.C1Gauge23.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge23})
        Me.C1Gauge23.Location = New System.Drawing.Point(112, 356)
        Me.C1Gauge23.Name = "C1Gauge23"
        Me.C1Gauge23.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge23.TabIndex = 14
        Me.C1Gauge23.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge23
        '
        Me.C1LinearGauge23.AxisLength = 0.92
        Me.C1LinearGauge23.AxisStart = 0.04
        Me.C1LinearGauge23.BaseFactor = 0.3
        Me.C1LinearGauge23.BaseOrigin = 0
        C1GaugeRange73.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange73.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange73.From = 3900
        C1GaugeRange73.Location = 50
        C1GaugeRange73.Location2 = 50
        C1GaugeRange73.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange73.Width = 100
        C1GaugeRange73.Width2 = 100
        C1GaugeRange74.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange74.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange74.From = 3100
        C1GaugeRange74.Location = 50
        C1GaugeRange74.Location2 = 50
        C1GaugeRange74.To = 3300
        C1GaugeRange74.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange74.Width = 100
        C1GaugeRange74.Width2 = 100
        C1GaugeRange75.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange75.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange75.From = 2300
        C1GaugeRange75.Location = 50
        C1GaugeRange75.Location2 = 50
        C1GaugeRange75.To = 2500
        C1GaugeRange75.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange75.Width = 100
        C1GaugeRange75.Width2 = 100
        C1GaugeRange76.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange76.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange76.From = 1500
        C1GaugeRange76.Location = 50
        C1GaugeRange76.Location2 = 50
        C1GaugeRange76.To = 1700
        C1GaugeRange76.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange76.Width = 100
        C1GaugeRange76.Width2 = 100
        C1GaugeRange77.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange77.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange77.From = 700
        C1GaugeRange77.Location = 50
        C1GaugeRange77.Location2 = 50
        C1GaugeRange77.To = 900
        C1GaugeRange77.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange77.Width = 100
        C1GaugeRange77.Width2 = 100
        C1GaugeRange78.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange78.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange78.Location = 50
        C1GaugeRange78.Location2 = 50
        C1GaugeRange78.To = 100
        C1GaugeRange78.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange78.Width = 100
        C1GaugeRange78.Width2 = 100
        Me.C1LinearGauge23.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange73, C1GaugeRange74, C1GaugeRange75, C1GaugeRange76, C1GaugeRange77, C1GaugeRange78})
        Me.C1LinearGauge23.IsReversed = True
        Me.C1LinearGauge23.Maximum = 4095
        Me.C1LinearGauge23.Name = "C1LinearGauge23"
        Me.C1LinearGauge23.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge23.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge23.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge23.Pointer.Length = 100
        Me.C1LinearGauge23.Pointer.Offset = 0
        Me.C1LinearGauge23.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge23.Pointer.Width = 40
        Me.C1LinearGauge23.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge23.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge24
        '
        Me.C1Gauge24.FramesPerSecond = 20
        Me.C1Gauge24.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge24})
        Me.C1Gauge24.Location = New System.Drawing.Point(162, 356)
        Me.C1Gauge24.Name = "C1Gauge24"
        Me.C1Gauge24.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge24.TabIndex = 15
        Me.C1Gauge24.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge24
        '
        Me.C1LinearGauge24.AxisLength = 0.92
        Me.C1LinearGauge24.AxisStart = 0.04
        Me.C1LinearGauge24.BaseFactor = 0.3
        Me.C1LinearGauge24.BaseOrigin = 0
        C1GaugeRange79.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange79.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange79.From = 3900
        C1GaugeRange79.Location = 50
        C1GaugeRange79.Location2 = 50
        C1GaugeRange79.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange79.Width = 100
        C1GaugeRange79.Width2 = 100
        C1GaugeRange80.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange80.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange80.From = 3100
        C1GaugeRange80.Location = 50
        C1GaugeRange80.Location2 = 50
        C1GaugeRange80.To = 3300
        C1GaugeRange80.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange80.Width = 100
        C1GaugeRange80.Width2 = 100
        C1GaugeRange81.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange81.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange81.From = 2300
        C1GaugeRange81.Location = 50
        C1GaugeRange81.Location2 = 50
        C1GaugeRange81.To = 2500
        C1GaugeRange81.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange81.Width = 100
        C1GaugeRange81.Width2 = 100
        C1GaugeRange82.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange82.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange82.From = 1500
        C1GaugeRange82.Location = 50
        C1GaugeRange82.Location2 = 50
        C1GaugeRange82.To = 1700
        C1GaugeRange82.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange82.Width = 100
        C1GaugeRange82.Width2 = 100
        C1GaugeRange83.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange83.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange83.From = 700
        C1GaugeRange83.Location = 50
        C1GaugeRange83.Location2 = 50
        C1GaugeRange83.To = 900
        C1GaugeRange83.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange83.Width = 100
        C1GaugeRange83.Width2 = 100
        C1GaugeRange84.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange84.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange84.Location = 50
        C1GaugeRange84.Location2 = 50
        C1GaugeRange84.To = 100
        C1GaugeRange84.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange84.Width = 100
        C1GaugeRange84.Width2 = 100
        Me.C1LinearGauge24.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange79, C1GaugeRange80, C1GaugeRange81, C1GaugeRange82, C1GaugeRange83, C1GaugeRange84})
        Me.C1LinearGauge24.IsReversed = True
        Me.C1LinearGauge24.Maximum = 4095
        Me.C1LinearGauge24.Name = "C1LinearGauge24"
        Me.C1LinearGauge24.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge24.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge24.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge24.Pointer.Length = 100
        Me.C1LinearGauge24.Pointer.Offset = 0
        Me.C1LinearGauge24.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge24.Pointer.Width = 40
        Me.C1LinearGauge24.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge24.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge25
        '
        Me.C1Gauge25.FramesPerSecond = 20
        Me.C1Gauge25.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge25})
        Me.C1Gauge25.Location = New System.Drawing.Point(212, 356)
        Me.C1Gauge25.Name = "C1Gauge25"
        Me.C1Gauge25.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge25.TabIndex = 16
        Me.C1Gauge25.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge25
        '
        Me.C1LinearGauge25.AxisLength = 0.92
        Me.C1LinearGauge25.AxisStart = 0.04
        Me.C1LinearGauge25.BaseFactor = 0.3
        Me.C1LinearGauge25.BaseOrigin = 0
        C1GaugeRange85.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange85.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange85.From = 3900
        C1GaugeRange85.Location = 50
        C1GaugeRange85.Location2 = 50
        C1GaugeRange85.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange85.Width = 100
        C1GaugeRange85.Width2 = 100
        C1GaugeRange86.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange86.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange86.From = 3100
        C1GaugeRange86.Location = 50
        C1GaugeRange86.Location2 = 50
        C1GaugeRange86.To = 3300
        C1GaugeRange86.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange86.Width = 100
        C1GaugeRange86.Width2 = 100
        C1GaugeRange87.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange87.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange87.From = 2300
        C1GaugeRange87.Location = 50
        C1GaugeRange87.Location2 = 50
        C1GaugeRange87.To = 2500
        C1GaugeRange87.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange87.Width = 100
        C1GaugeRange87.Width2 = 100
        C1GaugeRange88.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange88.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange88.From = 1500
        C1GaugeRange88.Location = 50
        C1GaugeRange88.Location2 = 50
        C1GaugeRange88.To = 1700
        C1GaugeRange88.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange88.Width = 100
        C1GaugeRange88.Width2 = 100
        C1GaugeRange89.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange89.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange89.From = 700
        C1GaugeRange89.Location = 50
        C1GaugeRange89.Location2 = 50
        C1GaugeRange89.To = 900
        C1GaugeRange89.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange89.Width = 100
        C1GaugeRange89.Width2 = 100
        C1GaugeRange90.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange90.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange90.Location = 50
        C1GaugeRange90.Location2 = 50
        C1GaugeRange90.To = 100
        C1GaugeRange90.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange90.Width = 100
        C1GaugeRange90.Width2 = 100
        Me.C1LinearGauge25.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange85, C1GaugeRange86, C1GaugeRange87, C1GaugeRange88, C1GaugeRange89, C1GaugeRange90})
        Me.C1LinearGauge25.IsReversed = True
        Me.C1LinearGauge25.Maximum = 4095
        Me.C1LinearGauge25.Name = "C1LinearGauge25"
        Me.C1LinearGauge25.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge25.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge25.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge25.Pointer.Length = 100
        Me.C1LinearGauge25.Pointer.Offset = 0
        Me.C1LinearGauge25.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge25.Pointer.Width = 40
        Me.C1LinearGauge25.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge25.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge26
        '
        Me.C1Gauge26.FramesPerSecond = 20
        Me.C1Gauge26.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge26})
        Me.C1Gauge26.Location = New System.Drawing.Point(262, 356)
        Me.C1Gauge26.Name = "C1Gauge26"
        Me.C1Gauge26.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge26.TabIndex = 17
        Me.C1Gauge26.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge26
        '
        Me.C1LinearGauge26.AxisLength = 0.92
        Me.C1LinearGauge26.AxisStart = 0.04
        Me.C1LinearGauge26.BaseFactor = 0.3
        Me.C1LinearGauge26.BaseOrigin = 0
        C1GaugeRange91.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange91.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange91.From = 3900
        C1GaugeRange91.Location = 50
        C1GaugeRange91.Location2 = 50
        C1GaugeRange91.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange91.Width = 100
        C1GaugeRange91.Width2 = 100
        C1GaugeRange92.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange92.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange92.From = 3100
        C1GaugeRange92.Location = 50
        C1GaugeRange92.Location2 = 50
        C1GaugeRange92.To = 3300
        C1GaugeRange92.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange92.Width = 100
        C1GaugeRange92.Width2 = 100
        C1GaugeRange93.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange93.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange93.From = 2300
        C1GaugeRange93.Location = 50
        C1GaugeRange93.Location2 = 50
        C1GaugeRange93.To = 2500
        C1GaugeRange93.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange93.Width = 100
        C1GaugeRange93.Width2 = 100
        C1GaugeRange94.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange94.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange94.From = 1500
        C1GaugeRange94.Location = 50
        C1GaugeRange94.Location2 = 50
        C1GaugeRange94.To = 1700
        C1GaugeRange94.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange94.Width = 100
        C1GaugeRange94.Width2 = 100
        C1GaugeRange95.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange95.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange95.From = 700
        C1GaugeRange95.Location = 50
        C1GaugeRange95.Location2 = 50
        C1GaugeRange95.To = 900
        C1GaugeRange95.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange95.Width = 100
        C1GaugeRange95.Width2 = 100
        C1GaugeRange96.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange96.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange96.Location = 50
        C1GaugeRange96.Location2 = 50
        C1GaugeRange96.To = 100
        C1GaugeRange96.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange96.Width = 100
        C1GaugeRange96.Width2 = 100
        Me.C1LinearGauge26.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange91, C1GaugeRange92, C1GaugeRange93, C1GaugeRange94, C1GaugeRange95, C1GaugeRange96})
        Me.C1LinearGauge26.IsReversed = True
        Me.C1LinearGauge26.Maximum = 4095
        Me.C1LinearGauge26.Name = "C1LinearGauge26"
        Me.C1LinearGauge26.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge26.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge26.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge26.Pointer.Length = 100
        Me.C1LinearGauge26.Pointer.Offset = 0
        Me.C1LinearGauge26.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge26.Pointer.Width = 40
        Me.C1LinearGauge26.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge26.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge27
        '
        Me.C1Gauge27.FramesPerSecond = 20
        Me.C1Gauge27.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge27})
        Me.C1Gauge27.Location = New System.Drawing.Point(312, 356)
        Me.C1Gauge27.Name = "C1Gauge27"
        Me.C1Gauge27.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge27.TabIndex = 18
        Me.C1Gauge27.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge27
        '
        Me.C1LinearGauge27.AxisLength = 0.92
        Me.C1LinearGauge27.AxisStart = 0.04
        Me.C1LinearGauge27.BaseFactor = 0.3
        Me.C1LinearGauge27.BaseOrigin = 0
        C1GaugeRange97.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange97.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange97.From = 3900
        C1GaugeRange97.Location = 50
        C1GaugeRange97.Location2 = 50
        C1GaugeRange97.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange97.Width = 100
        C1GaugeRange97.Width2 = 100
        C1GaugeRange98.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange98.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange98.From = 3100
        C1GaugeRange98.Location = 50
        C1GaugeRange98.Location2 = 50
        C1GaugeRange98.To = 3300
        C1GaugeRange98.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange98.Width = 100
        C1GaugeRange98.Width2 = 100
        C1GaugeRange99.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange99.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange99.From = 2300
        C1GaugeRange99.Location = 50
        C1GaugeRange99.Location2 = 50
        C1GaugeRange99.To = 2500
        C1GaugeRange99.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange99.Width = 100
        C1GaugeRange99.Width2 = 100
        C1GaugeRange100.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange100.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange100.From = 1500
        C1GaugeRange100.Location = 50
        C1GaugeRange100.Location2 = 50
        C1GaugeRange100.To = 1700
        C1GaugeRange100.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange100.Width = 100
        C1GaugeRange100.Width2 = 100
        C1GaugeRange101.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange101.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange101.From = 700
        C1GaugeRange101.Location = 50
        C1GaugeRange101.Location2 = 50
        C1GaugeRange101.To = 900
        C1GaugeRange101.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange101.Width = 100
        C1GaugeRange101.Width2 = 100
        C1GaugeRange102.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange102.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange102.Location = 50
        C1GaugeRange102.Location2 = 50
        C1GaugeRange102.To = 100
        C1GaugeRange102.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange102.Width = 100
        C1GaugeRange102.Width2 = 100
        Me.C1LinearGauge27.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange97, C1GaugeRange98, C1GaugeRange99, C1GaugeRange100, C1GaugeRange101, C1GaugeRange102})
        Me.C1LinearGauge27.IsReversed = True
        Me.C1LinearGauge27.Maximum = 4095
        Me.C1LinearGauge27.Name = "C1LinearGauge27"
        Me.C1LinearGauge27.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge27.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge27.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge27.Pointer.Length = 100
        Me.C1LinearGauge27.Pointer.Offset = 0
        Me.C1LinearGauge27.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge27.Pointer.Width = 40
        Me.C1LinearGauge27.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge27.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge28
        '
        Me.C1Gauge28.FramesPerSecond = 20
        Me.C1Gauge28.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge28})
        Me.C1Gauge28.Location = New System.Drawing.Point(362, 356)
        Me.C1Gauge28.Name = "C1Gauge28"
        Me.C1Gauge28.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge28.TabIndex = 19
        Me.C1Gauge28.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge28
        '
        Me.C1LinearGauge28.AxisLength = 0.92
        Me.C1LinearGauge28.AxisStart = 0.04
        Me.C1LinearGauge28.BaseFactor = 0.3
        Me.C1LinearGauge28.BaseOrigin = 0
        C1GaugeRange103.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange103.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange103.From = 3900
        C1GaugeRange103.Location = 50
        C1GaugeRange103.Location2 = 50
        C1GaugeRange103.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange103.Width = 100
        C1GaugeRange103.Width2 = 100
        C1GaugeRange104.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange104.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange104.From = 3100
        C1GaugeRange104.Location = 50
        C1GaugeRange104.Location2 = 50
        C1GaugeRange104.To = 3300
        C1GaugeRange104.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange104.Width = 100
        C1GaugeRange104.Width2 = 100
        C1GaugeRange105.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange105.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange105.From = 2300
        C1GaugeRange105.Location = 50
        C1GaugeRange105.Location2 = 50
        C1GaugeRange105.To = 2500
        C1GaugeRange105.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange105.Width = 100
        C1GaugeRange105.Width2 = 100
        C1GaugeRange106.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange106.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange106.From = 1500
        C1GaugeRange106.Location = 50
        C1GaugeRange106.Location2 = 50
        C1GaugeRange106.To = 1700
        C1GaugeRange106.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange106.Width = 100
        C1GaugeRange106.Width2 = 100
        C1GaugeRange107.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange107.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange107.From = 700
        C1GaugeRange107.Location = 50
        C1GaugeRange107.Location2 = 50
        C1GaugeRange107.To = 900
        C1GaugeRange107.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange107.Width = 100
        C1GaugeRange107.Width2 = 100
        C1GaugeRange108.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange108.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange108.Location = 50
        C1GaugeRange108.Location2 = 50
        C1GaugeRange108.To = 100
        C1GaugeRange108.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange108.Width = 100
        C1GaugeRange108.Width2 = 100
        Me.C1LinearGauge28.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange103, C1GaugeRange104, C1GaugeRange105, C1GaugeRange106, C1GaugeRange107, C1GaugeRange108})
        Me.C1LinearGauge28.IsReversed = True
        Me.C1LinearGauge28.Maximum = 4095
        Me.C1LinearGauge28.Name = "C1LinearGauge28"
        Me.C1LinearGauge28.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge28.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge28.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge28.Pointer.Length = 100
        Me.C1LinearGauge28.Pointer.Offset = 0
        Me.C1LinearGauge28.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge28.Pointer.Width = 40
        Me.C1LinearGauge28.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge28.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge29
        '
        Me.C1Gauge29.FramesPerSecond = 20
        Me.C1Gauge29.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge29})
        Me.C1Gauge29.Location = New System.Drawing.Point(412, 356)
        Me.C1Gauge29.Name = "C1Gauge29"
        Me.C1Gauge29.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge29.TabIndex = 20
        Me.C1Gauge29.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge29
        '
        Me.C1LinearGauge29.AxisLength = 0.92
        Me.C1LinearGauge29.AxisStart = 0.04
        Me.C1LinearGauge29.BaseFactor = 0.3
        Me.C1LinearGauge29.BaseOrigin = 0
        C1GaugeRange109.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange109.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange109.From = 3900
        C1GaugeRange109.Location = 50
        C1GaugeRange109.Location2 = 50
        C1GaugeRange109.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange109.Width = 100
        C1GaugeRange109.Width2 = 100
        C1GaugeRange110.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange110.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange110.From = 3100
        C1GaugeRange110.Location = 50
        C1GaugeRange110.Location2 = 50
        C1GaugeRange110.To = 3300
        C1GaugeRange110.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange110.Width = 100
        C1GaugeRange110.Width2 = 100
        C1GaugeRange111.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange111.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange111.From = 2300
        C1GaugeRange111.Location = 50
        C1GaugeRange111.Location2 = 50
        C1GaugeRange111.To = 2500
        C1GaugeRange111.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange111.Width = 100
        C1GaugeRange111.Width2 = 100
        C1GaugeRange112.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange112.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange112.From = 1500
        C1GaugeRange112.Location = 50
        C1GaugeRange112.Location2 = 50
        C1GaugeRange112.To = 1700
        C1GaugeRange112.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange112.Width = 100
        C1GaugeRange112.Width2 = 100
        C1GaugeRange113.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange113.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange113.From = 700
        C1GaugeRange113.Location = 50
        C1GaugeRange113.Location2 = 50
        C1GaugeRange113.To = 900
        C1GaugeRange113.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange113.Width = 100
        C1GaugeRange113.Width2 = 100
        C1GaugeRange114.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange114.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange114.Location = 50
        C1GaugeRange114.Location2 = 50
        C1GaugeRange114.To = 100
        C1GaugeRange114.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange114.Width = 100
        C1GaugeRange114.Width2 = 100
        Me.C1LinearGauge29.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange109, C1GaugeRange110, C1GaugeRange111, C1GaugeRange112, C1GaugeRange113, C1GaugeRange114})
        Me.C1LinearGauge29.IsReversed = True
        Me.C1LinearGauge29.Maximum = 4095
        Me.C1LinearGauge29.Name = "C1LinearGauge29"
        Me.C1LinearGauge29.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge29.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge29.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge29.Pointer.Length = 100
        Me.C1LinearGauge29.Pointer.Offset = 0
        Me.C1LinearGauge29.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge29.Pointer.Width = 40
        Me.C1LinearGauge29.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge29.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge30
        '
        Me.C1Gauge30.FramesPerSecond = 20
        Me.C1Gauge30.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge30})
        Me.C1Gauge30.Location = New System.Drawing.Point(462, 356)
        Me.C1Gauge30.Name = "C1Gauge30"
        Me.C1Gauge30.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge30.TabIndex = 21
        Me.C1Gauge30.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge30
        '
        Me.C1LinearGauge30.AxisLength = 0.92
        Me.C1LinearGauge30.AxisStart = 0.04
        Me.C1LinearGauge30.BaseFactor = 0.3
        Me.C1LinearGauge30.BaseOrigin = 0
        C1GaugeRange115.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange115.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange115.From = 3900
        C1GaugeRange115.Location = 50
        C1GaugeRange115.Location2 = 50
        C1GaugeRange115.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange115.Width = 100
        C1GaugeRange115.Width2 = 100
        C1GaugeRange116.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange116.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange116.From = 3100
        C1GaugeRange116.Location = 50
        C1GaugeRange116.Location2 = 50
        C1GaugeRange116.To = 3300
        C1GaugeRange116.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange116.Width = 100
        C1GaugeRange116.Width2 = 100
        C1GaugeRange117.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange117.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange117.From = 2300
        C1GaugeRange117.Location = 50
        C1GaugeRange117.Location2 = 50
        C1GaugeRange117.To = 2500
        C1GaugeRange117.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange117.Width = 100
        C1GaugeRange117.Width2 = 100
        C1GaugeRange118.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange118.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange118.From = 1500
        C1GaugeRange118.Location = 50
        C1GaugeRange118.Location2 = 50
        C1GaugeRange118.To = 1700
        C1GaugeRange118.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange118.Width = 100
        C1GaugeRange118.Width2 = 100
        C1GaugeRange119.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange119.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange119.From = 700
        C1GaugeRange119.Location = 50
        C1GaugeRange119.Location2 = 50
        C1GaugeRange119.To = 900
        C1GaugeRange119.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange119.Width = 100
        C1GaugeRange119.Width2 = 100
        C1GaugeRange120.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange120.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange120.Location = 50
        C1GaugeRange120.Location2 = 50
        C1GaugeRange120.To = 100
        C1GaugeRange120.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange120.Width = 100
        C1GaugeRange120.Width2 = 100
        Me.C1LinearGauge30.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange115, C1GaugeRange116, C1GaugeRange117, C1GaugeRange118, C1GaugeRange119, C1GaugeRange120})
        Me.C1LinearGauge30.IsReversed = True
        Me.C1LinearGauge30.Maximum = 4095
        Me.C1LinearGauge30.Name = "C1LinearGauge30"
        Me.C1LinearGauge30.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge30.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge30.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge30.Pointer.Length = 100
        Me.C1LinearGauge30.Pointer.Offset = 0
        Me.C1LinearGauge30.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge30.Pointer.Width = 40
        Me.C1LinearGauge30.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge30.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge31
        '
        Me.C1Gauge31.FramesPerSecond = 20
        Me.C1Gauge31.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge31})
        Me.C1Gauge31.Location = New System.Drawing.Point(512, 356)
        Me.C1Gauge31.Name = "C1Gauge31"
        Me.C1Gauge31.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge31.TabIndex = 22
        Me.C1Gauge31.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge31
        '
        Me.C1LinearGauge31.AxisLength = 0.92
        Me.C1LinearGauge31.AxisStart = 0.04
        Me.C1LinearGauge31.BaseFactor = 0.3
        Me.C1LinearGauge31.BaseOrigin = 0
        C1GaugeRange121.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange121.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange121.From = 3900
        C1GaugeRange121.Location = 50
        C1GaugeRange121.Location2 = 50
        C1GaugeRange121.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange121.Width = 100
        C1GaugeRange121.Width2 = 100
        C1GaugeRange122.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange122.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange122.From = 3100
        C1GaugeRange122.Location = 50
        C1GaugeRange122.Location2 = 50
        C1GaugeRange122.To = 3300
        C1GaugeRange122.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange122.Width = 100
        C1GaugeRange122.Width2 = 100
        C1GaugeRange123.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange123.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange123.From = 2300
        C1GaugeRange123.Location = 50
        C1GaugeRange123.Location2 = 50
        C1GaugeRange123.To = 2500
        C1GaugeRange123.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange123.Width = 100
        C1GaugeRange123.Width2 = 100
        C1GaugeRange124.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange124.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange124.From = 1500
        C1GaugeRange124.Location = 50
        C1GaugeRange124.Location2 = 50
        C1GaugeRange124.To = 1700
        C1GaugeRange124.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange124.Width = 100
        C1GaugeRange124.Width2 = 100
        C1GaugeRange125.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange125.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange125.From = 700
        C1GaugeRange125.Location = 50
        C1GaugeRange125.Location2 = 50
        C1GaugeRange125.To = 900
        C1GaugeRange125.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange125.Width = 100
        C1GaugeRange125.Width2 = 100
        C1GaugeRange126.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange126.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange126.Location = 50
        C1GaugeRange126.Location2 = 50
        C1GaugeRange126.To = 100
        C1GaugeRange126.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange126.Width = 100
        C1GaugeRange126.Width2 = 100
        Me.C1LinearGauge31.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange121, C1GaugeRange122, C1GaugeRange123, C1GaugeRange124, C1GaugeRange125, C1GaugeRange126})
        Me.C1LinearGauge31.IsReversed = True
        Me.C1LinearGauge31.Maximum = 4095
        Me.C1LinearGauge31.Name = "C1LinearGauge31"
        Me.C1LinearGauge31.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge31.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge31.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge31.Pointer.Length = 100
        Me.C1LinearGauge31.Pointer.Offset = 0
        Me.C1LinearGauge31.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge31.Pointer.Width = 40
        Me.C1LinearGauge31.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge31.ViewTag = CType(716441866908225388, Long)
        '
        'C1Gauge32
        '
        Me.C1Gauge32.FramesPerSecond = 20
        Me.C1Gauge32.Gauges.AddRange(New C1.Win.C1Gauge.C1GaugeBase() {Me.C1LinearGauge32})
        Me.C1Gauge32.Location = New System.Drawing.Point(562, 356)
        Me.C1Gauge32.Name = "C1Gauge32"
        Me.C1Gauge32.Size = New System.Drawing.Size(100, 300)
        Me.C1Gauge32.TabIndex = 23
        Me.C1Gauge32.ViewTag = CType(638540491638436090, Long)
        '
        'C1LinearGauge32
        '
        Me.C1LinearGauge32.AxisLength = 0.92
        Me.C1LinearGauge32.AxisStart = 0.04
        Me.C1LinearGauge32.BaseFactor = 0.3
        Me.C1LinearGauge32.BaseOrigin = 0
        C1GaugeRange127.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange127.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange127.From = 3900
        C1GaugeRange127.Location = 50
        C1GaugeRange127.Location2 = 50
        C1GaugeRange127.ViewTag = CType(741211674624702052, Long)
        C1GaugeRange127.Width = 100
        C1GaugeRange127.Width2 = 100
        C1GaugeRange128.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange128.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange128.From = 3100
        C1GaugeRange128.Location = 50
        C1GaugeRange128.Location2 = 50
        C1GaugeRange128.To = 3300
        C1GaugeRange128.ViewTag = CType(741493151396224170, Long)
        C1GaugeRange128.Width = 100
        C1GaugeRange128.Width2 = 100
        C1GaugeRange129.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange129.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange129.From = 2300
        C1GaugeRange129.Location = 50
        C1GaugeRange129.Location2 = 50
        C1GaugeRange129.To = 2500
        C1GaugeRange129.ViewTag = CType(662747347372751556, Long)
        C1GaugeRange129.Width = 100
        C1GaugeRange129.Width2 = 100
        C1GaugeRange130.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange130.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange130.From = 1500
        C1GaugeRange130.Location = 50
        C1GaugeRange130.Location2 = 50
        C1GaugeRange130.To = 1700
        C1GaugeRange130.ViewTag = CType(662465865349764762, Long)
        C1GaugeRange130.Width = 100
        C1GaugeRange130.Width2 = 100
        C1GaugeRange131.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange131.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange131.From = 700
        C1GaugeRange131.Location = 50
        C1GaugeRange131.Location2 = 50
        C1GaugeRange131.To = 900
        C1GaugeRange131.ViewTag = CType(719043221643504909, Long)
        C1GaugeRange131.Width = 100
        C1GaugeRange131.Width2 = 100
        C1GaugeRange132.Border.Color = System.Drawing.Color.Transparent
        C1GaugeRange132.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        C1GaugeRange132.Location = 50
        C1GaugeRange132.Location2 = 50
        C1GaugeRange132.To = 100
        C1GaugeRange132.ViewTag = CType(719324696657903679, Long)
        C1GaugeRange132.Width = 100
        C1GaugeRange132.Width2 = 100
        Me.C1LinearGauge32.Decorators.AddRange(New C1.Win.C1Gauge.C1GaugeDecorator() {C1GaugeRange127, C1GaugeRange128, C1GaugeRange129, C1GaugeRange130, C1GaugeRange131, C1GaugeRange132})
        Me.C1LinearGauge32.IsReversed = True
        Me.C1LinearGauge32.Maximum = 4095
        Me.C1LinearGauge32.Name = "C1LinearGauge32"
        Me.C1LinearGauge32.Orientation = C1.Win.C1Gauge.C1GaugeOrientation.Vertical
        Me.C1LinearGauge32.Pointer.Border.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge32.Pointer.Filling.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1LinearGauge32.Pointer.Length = 100
        Me.C1LinearGauge32.Pointer.Offset = 0
        Me.C1LinearGauge32.Pointer.Shape = C1.Win.C1Gauge.C1GaugePointerShape.RectangularStrip
        Me.C1LinearGauge32.Pointer.Width = 40
        Me.C1LinearGauge32.Viewport.AspectRatio = 0.33
        Me.C1LinearGauge32.ViewTag = CType(716441866908225388, Long)
        '
        'Label01
        '
        Me.Label01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label01.Location = New System.Drawing.Point(9, 317)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(41, 15)
        Me.Label01.TabIndex = 24
        Me.Label01.Text = "1"
        Me.Label01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label01, "number of machine")
        '
        'Label02
        '
        Me.Label02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label02.Location = New System.Drawing.Point(59, 317)
        Me.Label02.Name = "Label02"
        Me.Label02.Size = New System.Drawing.Size(41, 15)
        Me.Label02.TabIndex = 25
        Me.Label02.Text = "2"
        Me.Label02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label02, "number of machine")
        '
        'Label03
        '
        Me.Label03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label03.Location = New System.Drawing.Point(109, 317)
        Me.Label03.Name = "Label03"
        Me.Label03.Size = New System.Drawing.Size(41, 15)
        Me.Label03.TabIndex = 26
        Me.Label03.Text = "3"
        Me.Label03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label03, "number of machine")
        '
        'Label04
        '
        Me.Label04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label04.Location = New System.Drawing.Point(159, 317)
        Me.Label04.Name = "Label04"
        Me.Label04.Size = New System.Drawing.Size(41, 15)
        Me.Label04.TabIndex = 27
        Me.Label04.Text = "4"
        Me.Label04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label04, "number of machine")
        '
        'Label05
        '
        Me.Label05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label05.Location = New System.Drawing.Point(209, 317)
        Me.Label05.Name = "Label05"
        Me.Label05.Size = New System.Drawing.Size(41, 15)
        Me.Label05.TabIndex = 28
        Me.Label05.Text = "5"
        Me.Label05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label05, "number of machine")
        '
        'Label06
        '
        Me.Label06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label06.Location = New System.Drawing.Point(259, 317)
        Me.Label06.Name = "Label06"
        Me.Label06.Size = New System.Drawing.Size(41, 15)
        Me.Label06.TabIndex = 29
        Me.Label06.Text = "6"
        Me.Label06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label06, "number of machine")
        '
        'Label07
        '
        Me.Label07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label07.Location = New System.Drawing.Point(309, 317)
        Me.Label07.Name = "Label07"
        Me.Label07.Size = New System.Drawing.Size(41, 15)
        Me.Label07.TabIndex = 30
        Me.Label07.Text = "7"
        Me.Label07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label07, "number of machine")
        '
        'Label08
        '
        Me.Label08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label08.Location = New System.Drawing.Point(359, 317)
        Me.Label08.Name = "Label08"
        Me.Label08.Size = New System.Drawing.Size(41, 15)
        Me.Label08.TabIndex = 31
        Me.Label08.Text = "8"
        Me.Label08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label08, "number of machine")
        '
        'Label09
        '
        Me.Label09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label09.Location = New System.Drawing.Point(409, 317)
        Me.Label09.Name = "Label09"
        Me.Label09.Size = New System.Drawing.Size(41, 15)
        Me.Label09.TabIndex = 32
        Me.Label09.Text = "9"
        Me.Label09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label09, "number of machine")
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(459, 317)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 15)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "10"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label10, "number of machine")
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Location = New System.Drawing.Point(509, 317)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 15)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "11"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label11, "number of machine")
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Location = New System.Drawing.Point(559, 317)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 15)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "12"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.Label12, "number of machine")
        '
        'L_OL_12
        '
        Me.L_OL_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_12.Location = New System.Drawing.Point(559, 334)
        Me.L_OL_12.Name = "L_OL_12"
        Me.L_OL_12.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_12.TabIndex = 47
        Me.L_OL_12.Text = "LS"
        Me.L_OL_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_12, "working of volume sensor")
        '
        'L_OL_11
        '
        Me.L_OL_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_11.Location = New System.Drawing.Point(509, 334)
        Me.L_OL_11.Name = "L_OL_11"
        Me.L_OL_11.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_11.TabIndex = 46
        Me.L_OL_11.Text = "LS"
        Me.L_OL_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_11, "working of volume sensor")
        '
        'L_OL_10
        '
        Me.L_OL_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_10.Location = New System.Drawing.Point(459, 334)
        Me.L_OL_10.Name = "L_OL_10"
        Me.L_OL_10.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_10.TabIndex = 45
        Me.L_OL_10.Text = "LS"
        Me.L_OL_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_10, "working of volume sensor")
        '
        'L_OL_09
        '
        Me.L_OL_09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_09.Location = New System.Drawing.Point(409, 334)
        Me.L_OL_09.Name = "L_OL_09"
        Me.L_OL_09.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_09.TabIndex = 44
        Me.L_OL_09.Text = "LS"
        Me.L_OL_09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_09, "working of volume sensor")
        '
        'L_OL_08
        '
        Me.L_OL_08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_08.Location = New System.Drawing.Point(359, 334)
        Me.L_OL_08.Name = "L_OL_08"
        Me.L_OL_08.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_08.TabIndex = 43
        Me.L_OL_08.Text = "LS"
        Me.L_OL_08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_08, "working of volume sensor")
        '
        'L_OL_07
        '
        Me.L_OL_07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_07.Location = New System.Drawing.Point(309, 334)
        Me.L_OL_07.Name = "L_OL_07"
        Me.L_OL_07.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_07.TabIndex = 42
        Me.L_OL_07.Text = "LS"
        Me.L_OL_07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_07, "working of volume sensor")
        '
        'L_OL_06
        '
        Me.L_OL_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_06.Location = New System.Drawing.Point(259, 334)
        Me.L_OL_06.Name = "L_OL_06"
        Me.L_OL_06.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_06.TabIndex = 41
        Me.L_OL_06.Text = "LS"
        Me.L_OL_06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_06, "working of volume sensor")
        '
        'L_OL_05
        '
        Me.L_OL_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_05.Location = New System.Drawing.Point(209, 334)
        Me.L_OL_05.Name = "L_OL_05"
        Me.L_OL_05.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_05.TabIndex = 40
        Me.L_OL_05.Text = "LS"
        Me.L_OL_05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_05, "working of volume sensor")
        '
        'L_OL_04
        '
        Me.L_OL_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_04.Location = New System.Drawing.Point(159, 334)
        Me.L_OL_04.Name = "L_OL_04"
        Me.L_OL_04.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_04.TabIndex = 39
        Me.L_OL_04.Text = "LS"
        Me.L_OL_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_04, "working of volume sensor")
        '
        'L_OL_03
        '
        Me.L_OL_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_03.Location = New System.Drawing.Point(109, 334)
        Me.L_OL_03.Name = "L_OL_03"
        Me.L_OL_03.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_03.TabIndex = 38
        Me.L_OL_03.Text = "LS"
        Me.L_OL_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_03, "working of volume sensor")
        '
        'L_OL_02
        '
        Me.L_OL_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_02.Location = New System.Drawing.Point(59, 334)
        Me.L_OL_02.Name = "L_OL_02"
        Me.L_OL_02.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_02.TabIndex = 37
        Me.L_OL_02.Text = "LS"
        Me.L_OL_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_02, "working of volume sensor")
        '
        'L_OL_01
        '
        Me.L_OL_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL_01.Location = New System.Drawing.Point(9, 334)
        Me.L_OL_01.Name = "L_OL_01"
        Me.L_OL_01.Size = New System.Drawing.Size(23, 15)
        Me.L_OL_01.TabIndex = 36
        Me.L_OL_01.Text = "LS"
        Me.L_OL_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OL_01, "working of volume sensor")
        '
        'L_OM_12
        '
        Me.L_OM_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_12.Location = New System.Drawing.Point(583, 334)
        Me.L_OM_12.Name = "L_OM_12"
        Me.L_OM_12.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_12.TabIndex = 59
        Me.L_OM_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_12, "pressure of condom fixing bulb")
        '
        'L_OM_11
        '
        Me.L_OM_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_11.Location = New System.Drawing.Point(533, 334)
        Me.L_OM_11.Name = "L_OM_11"
        Me.L_OM_11.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_11.TabIndex = 58
        Me.L_OM_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_11, "pressure of condom fixing bulb")
        '
        'L_OM_10
        '
        Me.L_OM_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_10.Location = New System.Drawing.Point(483, 334)
        Me.L_OM_10.Name = "L_OM_10"
        Me.L_OM_10.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_10.TabIndex = 57
        Me.L_OM_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_10, "pressure of condom fixing bulb")
        '
        'L_OM_09
        '
        Me.L_OM_09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_09.Location = New System.Drawing.Point(433, 334)
        Me.L_OM_09.Name = "L_OM_09"
        Me.L_OM_09.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_09.TabIndex = 56
        Me.L_OM_09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_09, "pressure of condom fixing bulb")
        '
        'L_OM_08
        '
        Me.L_OM_08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_08.Location = New System.Drawing.Point(383, 334)
        Me.L_OM_08.Name = "L_OM_08"
        Me.L_OM_08.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_08.TabIndex = 55
        Me.L_OM_08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_08, "pressure of condom fixing bulb")
        '
        'L_OM_07
        '
        Me.L_OM_07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_07.Location = New System.Drawing.Point(333, 334)
        Me.L_OM_07.Name = "L_OM_07"
        Me.L_OM_07.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_07.TabIndex = 54
        Me.L_OM_07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_07, "pressure of condom fixing bulb")
        '
        'L_OM_06
        '
        Me.L_OM_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_06.Location = New System.Drawing.Point(283, 334)
        Me.L_OM_06.Name = "L_OM_06"
        Me.L_OM_06.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_06.TabIndex = 53
        Me.L_OM_06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_06, "pressure of condom fixing bulb")
        '
        'L_OM_05
        '
        Me.L_OM_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_05.Location = New System.Drawing.Point(233, 334)
        Me.L_OM_05.Name = "L_OM_05"
        Me.L_OM_05.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_05.TabIndex = 52
        Me.L_OM_05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_05, "pressure of condom fixing bulb")
        '
        'L_OM_04
        '
        Me.L_OM_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_04.Location = New System.Drawing.Point(183, 334)
        Me.L_OM_04.Name = "L_OM_04"
        Me.L_OM_04.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_04.TabIndex = 51
        Me.L_OM_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_04, "pressure of condom fixing bulb")
        '
        'L_OM_03
        '
        Me.L_OM_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_03.Location = New System.Drawing.Point(133, 334)
        Me.L_OM_03.Name = "L_OM_03"
        Me.L_OM_03.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_03.TabIndex = 50
        Me.L_OM_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_03, "pressure of condom fixing bulb")
        '
        'L_OM_02
        '
        Me.L_OM_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_02.Location = New System.Drawing.Point(83, 334)
        Me.L_OM_02.Name = "L_OM_02"
        Me.L_OM_02.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_02.TabIndex = 49
        Me.L_OM_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_02, "pressure of condom fixing bulb")
        '
        'L_OM_01
        '
        Me.L_OM_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM_01.Location = New System.Drawing.Point(33, 334)
        Me.L_OM_01.Name = "L_OM_01"
        Me.L_OM_01.Size = New System.Drawing.Size(8, 15)
        Me.L_OM_01.TabIndex = 48
        Me.L_OM_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OM_01, "pressure of condom fixing bulb")
        '
        'L_OR_12
        '
        Me.L_OR_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_12.Location = New System.Drawing.Point(592, 334)
        Me.L_OR_12.Name = "L_OR_12"
        Me.L_OR_12.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_12.TabIndex = 71
        Me.L_OR_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_12, "cub-up switch")
        '
        'L_OR_11
        '
        Me.L_OR_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_11.Location = New System.Drawing.Point(542, 334)
        Me.L_OR_11.Name = "L_OR_11"
        Me.L_OR_11.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_11.TabIndex = 70
        Me.L_OR_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_11, "cub-up switch")
        '
        'L_OR_10
        '
        Me.L_OR_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_10.Location = New System.Drawing.Point(492, 334)
        Me.L_OR_10.Name = "L_OR_10"
        Me.L_OR_10.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_10.TabIndex = 69
        Me.L_OR_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_10, "cub-up switch")
        '
        'L_OR_09
        '
        Me.L_OR_09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_09.Location = New System.Drawing.Point(442, 334)
        Me.L_OR_09.Name = "L_OR_09"
        Me.L_OR_09.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_09.TabIndex = 68
        Me.L_OR_09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_09, "cub-up switch")
        '
        'L_OR_08
        '
        Me.L_OR_08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_08.Location = New System.Drawing.Point(392, 334)
        Me.L_OR_08.Name = "L_OR_08"
        Me.L_OR_08.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_08.TabIndex = 67
        Me.L_OR_08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_08, "cub-up switch")
        '
        'L_OR_07
        '
        Me.L_OR_07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_07.Location = New System.Drawing.Point(342, 334)
        Me.L_OR_07.Name = "L_OR_07"
        Me.L_OR_07.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_07.TabIndex = 66
        Me.L_OR_07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_07, "cub-up switch")
        '
        'L_OR_06
        '
        Me.L_OR_06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_06.Location = New System.Drawing.Point(292, 334)
        Me.L_OR_06.Name = "L_OR_06"
        Me.L_OR_06.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_06.TabIndex = 65
        Me.L_OR_06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_06, "cub-up switch")
        '
        'L_OR_05
        '
        Me.L_OR_05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_05.Location = New System.Drawing.Point(242, 334)
        Me.L_OR_05.Name = "L_OR_05"
        Me.L_OR_05.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_05.TabIndex = 64
        Me.L_OR_05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_05, "cub-up switch")
        '
        'L_OR_04
        '
        Me.L_OR_04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_04.Location = New System.Drawing.Point(192, 334)
        Me.L_OR_04.Name = "L_OR_04"
        Me.L_OR_04.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_04.TabIndex = 63
        Me.L_OR_04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_04, "cub-up switch")
        '
        'L_OR_03
        '
        Me.L_OR_03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_03.Location = New System.Drawing.Point(142, 334)
        Me.L_OR_03.Name = "L_OR_03"
        Me.L_OR_03.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_03.TabIndex = 62
        Me.L_OR_03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_03, "cub-up switch")
        '
        'L_OR_02
        '
        Me.L_OR_02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_02.Location = New System.Drawing.Point(92, 334)
        Me.L_OR_02.Name = "L_OR_02"
        Me.L_OR_02.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_02.TabIndex = 61
        Me.L_OR_02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_02, "cub-up switch")
        '
        'L_OR_01
        '
        Me.L_OR_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR_01.Location = New System.Drawing.Point(42, 334)
        Me.L_OR_01.Name = "L_OR_01"
        Me.L_OR_01.Size = New System.Drawing.Size(8, 15)
        Me.L_OR_01.TabIndex = 60
        Me.L_OR_01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.C1SuperTooltip1.SetToolTip(Me.L_OR_01, "cub-up switch")
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'F_Check_IM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 668)
        Me.Controls.Add(Me.L_OR_12)
        Me.Controls.Add(Me.L_OR_11)
        Me.Controls.Add(Me.L_OR_10)
        Me.Controls.Add(Me.L_OR_09)
        Me.Controls.Add(Me.L_OR_08)
        Me.Controls.Add(Me.L_OR_07)
        Me.Controls.Add(Me.L_OR_06)
        Me.Controls.Add(Me.L_OR_05)
        Me.Controls.Add(Me.L_OR_04)
        Me.Controls.Add(Me.L_OR_03)
        Me.Controls.Add(Me.L_OR_02)
        Me.Controls.Add(Me.L_OR_01)
        Me.Controls.Add(Me.L_OM_12)
        Me.Controls.Add(Me.L_OM_11)
        Me.Controls.Add(Me.L_OM_10)
        Me.Controls.Add(Me.L_OM_09)
        Me.Controls.Add(Me.L_OM_08)
        Me.Controls.Add(Me.L_OM_07)
        Me.Controls.Add(Me.L_OM_06)
        Me.Controls.Add(Me.L_OM_05)
        Me.Controls.Add(Me.L_OM_04)
        Me.Controls.Add(Me.L_OM_03)
        Me.Controls.Add(Me.L_OM_02)
        Me.Controls.Add(Me.L_OM_01)
        Me.Controls.Add(Me.L_OL_12)
        Me.Controls.Add(Me.L_OL_11)
        Me.Controls.Add(Me.L_OL_10)
        Me.Controls.Add(Me.L_OL_09)
        Me.Controls.Add(Me.L_OL_08)
        Me.Controls.Add(Me.L_OL_07)
        Me.Controls.Add(Me.L_OL_06)
        Me.Controls.Add(Me.L_OL_05)
        Me.Controls.Add(Me.L_OL_04)
        Me.Controls.Add(Me.L_OL_03)
        Me.Controls.Add(Me.L_OL_02)
        Me.Controls.Add(Me.L_OL_01)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label09)
        Me.Controls.Add(Me.Label08)
        Me.Controls.Add(Me.Label07)
        Me.Controls.Add(Me.Label06)
        Me.Controls.Add(Me.Label05)
        Me.Controls.Add(Me.Label04)
        Me.Controls.Add(Me.Label03)
        Me.Controls.Add(Me.Label02)
        Me.Controls.Add(Me.Label01)
        Me.Controls.Add(Me.C1Gauge32)
        Me.Controls.Add(Me.C1Gauge31)
        Me.Controls.Add(Me.C1Gauge30)
        Me.Controls.Add(Me.C1Gauge29)
        Me.Controls.Add(Me.C1Gauge28)
        Me.Controls.Add(Me.C1Gauge27)
        Me.Controls.Add(Me.C1Gauge26)
        Me.Controls.Add(Me.C1Gauge25)
        Me.Controls.Add(Me.C1Gauge24)
        Me.Controls.Add(Me.C1Gauge23)
        Me.Controls.Add(Me.C1Gauge22)
        Me.Controls.Add(Me.C1Gauge21)
        Me.Controls.Add(Me.C1Gauge12)
        Me.Controls.Add(Me.C1Gauge11)
        Me.Controls.Add(Me.C1Gauge10)
        Me.Controls.Add(Me.C1Gauge9)
        Me.Controls.Add(Me.C1Gauge8)
        Me.Controls.Add(Me.C1Gauge7)
        Me.Controls.Add(Me.C1Gauge6)
        Me.Controls.Add(Me.C1Gauge5)
        Me.Controls.Add(Me.C1Gauge4)
        Me.Controls.Add(Me.C1Gauge3)
        Me.Controls.Add(Me.C1Gauge2)
        Me.Controls.Add(Me.C1Gauge1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(623, 707)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(273, 707)
        Me.Name = "F_Check_IM"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Input Monitor"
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
        CType(Me.C1Gauge21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Gauge32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
