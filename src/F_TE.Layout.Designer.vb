' F_TE's layout: the designer part that creates the burst-test screen's controls (declared in
' F_TE.vb and F_TE*.Designer.vb). Per head one row in GB_CurrentMeasurings (F_TE shows the rows
' of the heads set and sizes the group, 23 px a head), the results table below it, the chart on
' the right and the statistics under the chart. The form is not scaled: F_TE sizes in pixels.
Partial Class F_TE
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GB_CurrentMeasurings = New System.Windows.Forms.GroupBox()
        Me.GB_TableOfResults = New System.Windows.Forms.GroupBox()
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.C1Chart1 = New C1.Win.C1Chart.C1Chart()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.C1BarCode1 = New C1.Win.BarCode.C1BarCode()
        Me.CB_SM = New System.Windows.Forms.ComboBox()
        Me.B_Break = New System.Windows.Forms.Button()
        Me.L_HeaNr1 = New System.Windows.Forms.Label()
        Me.L_Start1 = New System.Windows.Forms.Label()
        Me.L_OL1 = New System.Windows.Forms.Label()
        Me.L_OM1 = New System.Windows.Forms.Label()
        Me.L_OR1 = New System.Windows.Forms.Label()
        Me.L_UL1 = New System.Windows.Forms.Label()
        Me.L_UM1 = New System.Windows.Forms.Label()
        Me.L_UR1 = New System.Windows.Forms.Label()
        Me.L_StZyk1 = New System.Windows.Forms.Label()
        Me.L_Sp1 = New System.Windows.Forms.Label()
        Me.L_Pr1 = New System.Windows.Forms.Label()
        Me.L_Vo1 = New System.Windows.Forms.Label()
        Me.L_ER1 = New System.Windows.Forms.Label()
        Me.CB_Mark1 = New System.Windows.Forms.CheckBox()
        Me.L_HeaNr2 = New System.Windows.Forms.Label()
        Me.L_Start2 = New System.Windows.Forms.Label()
        Me.L_OL2 = New System.Windows.Forms.Label()
        Me.L_OM2 = New System.Windows.Forms.Label()
        Me.L_OR2 = New System.Windows.Forms.Label()
        Me.L_UL2 = New System.Windows.Forms.Label()
        Me.L_UM2 = New System.Windows.Forms.Label()
        Me.L_UR2 = New System.Windows.Forms.Label()
        Me.L_StZyk2 = New System.Windows.Forms.Label()
        Me.L_Sp2 = New System.Windows.Forms.Label()
        Me.L_Pr2 = New System.Windows.Forms.Label()
        Me.L_Vo2 = New System.Windows.Forms.Label()
        Me.L_ER2 = New System.Windows.Forms.Label()
        Me.CB_Mark2 = New System.Windows.Forms.CheckBox()
        Me.L_HeaNr3 = New System.Windows.Forms.Label()
        Me.L_Start3 = New System.Windows.Forms.Label()
        Me.L_OL3 = New System.Windows.Forms.Label()
        Me.L_OM3 = New System.Windows.Forms.Label()
        Me.L_OR3 = New System.Windows.Forms.Label()
        Me.L_UL3 = New System.Windows.Forms.Label()
        Me.L_UM3 = New System.Windows.Forms.Label()
        Me.L_UR3 = New System.Windows.Forms.Label()
        Me.L_StZyk3 = New System.Windows.Forms.Label()
        Me.L_Sp3 = New System.Windows.Forms.Label()
        Me.L_Pr3 = New System.Windows.Forms.Label()
        Me.L_Vo3 = New System.Windows.Forms.Label()
        Me.L_ER3 = New System.Windows.Forms.Label()
        Me.CB_Mark3 = New System.Windows.Forms.CheckBox()
        Me.L_HeaNr4 = New System.Windows.Forms.Label()
        Me.L_Start4 = New System.Windows.Forms.Label()
        Me.L_OL4 = New System.Windows.Forms.Label()
        Me.L_OM4 = New System.Windows.Forms.Label()
        Me.L_OR4 = New System.Windows.Forms.Label()
        Me.L_UL4 = New System.Windows.Forms.Label()
        Me.L_UM4 = New System.Windows.Forms.Label()
        Me.L_UR4 = New System.Windows.Forms.Label()
        Me.L_StZyk4 = New System.Windows.Forms.Label()
        Me.L_Sp4 = New System.Windows.Forms.Label()
        Me.L_Pr4 = New System.Windows.Forms.Label()
        Me.L_Vo4 = New System.Windows.Forms.Label()
        Me.L_ER4 = New System.Windows.Forms.Label()
        Me.CB_Mark4 = New System.Windows.Forms.CheckBox()
        Me.L_HeaNr5 = New System.Windows.Forms.Label()
        Me.L_Start5 = New System.Windows.Forms.Label()
        Me.L_OL5 = New System.Windows.Forms.Label()
        Me.L_OM5 = New System.Windows.Forms.Label()
        Me.L_OR5 = New System.Windows.Forms.Label()
        Me.L_UL5 = New System.Windows.Forms.Label()
        Me.L_UM5 = New System.Windows.Forms.Label()
        Me.L_UR5 = New System.Windows.Forms.Label()
        Me.L_StZyk5 = New System.Windows.Forms.Label()
        Me.L_Sp5 = New System.Windows.Forms.Label()
        Me.L_Pr5 = New System.Windows.Forms.Label()
        Me.L_Vo5 = New System.Windows.Forms.Label()
        Me.L_ER5 = New System.Windows.Forms.Label()
        Me.CB_Mark5 = New System.Windows.Forms.CheckBox()
        Me.L_HeaNr6 = New System.Windows.Forms.Label()
        Me.L_Start6 = New System.Windows.Forms.Label()
        Me.L_OL6 = New System.Windows.Forms.Label()
        Me.L_OM6 = New System.Windows.Forms.Label()
        Me.L_OR6 = New System.Windows.Forms.Label()
        Me.L_UL6 = New System.Windows.Forms.Label()
        Me.L_UM6 = New System.Windows.Forms.Label()
        Me.L_UR6 = New System.Windows.Forms.Label()
        Me.L_StZyk6 = New System.Windows.Forms.Label()
        Me.L_Sp6 = New System.Windows.Forms.Label()
        Me.L_Pr6 = New System.Windows.Forms.Label()
        Me.L_Vo6 = New System.Windows.Forms.Label()
        Me.L_ER6 = New System.Windows.Forms.Label()
        Me.CB_Mark6 = New System.Windows.Forms.CheckBox()
        Me.L_HeaNr7 = New System.Windows.Forms.Label()
        Me.L_Start7 = New System.Windows.Forms.Label()
        Me.L_OL7 = New System.Windows.Forms.Label()
        Me.L_OM7 = New System.Windows.Forms.Label()
        Me.L_OR7 = New System.Windows.Forms.Label()
        Me.L_UL7 = New System.Windows.Forms.Label()
        Me.L_UM7 = New System.Windows.Forms.Label()
        Me.L_UR7 = New System.Windows.Forms.Label()
        Me.L_StZyk7 = New System.Windows.Forms.Label()
        Me.L_Sp7 = New System.Windows.Forms.Label()
        Me.L_Pr7 = New System.Windows.Forms.Label()
        Me.L_Vo7 = New System.Windows.Forms.Label()
        Me.L_ER7 = New System.Windows.Forms.Label()
        Me.CB_Mark7 = New System.Windows.Forms.CheckBox()
        Me.L_HeaNr8 = New System.Windows.Forms.Label()
        Me.L_Start8 = New System.Windows.Forms.Label()
        Me.L_OL8 = New System.Windows.Forms.Label()
        Me.L_OM8 = New System.Windows.Forms.Label()
        Me.L_OR8 = New System.Windows.Forms.Label()
        Me.L_UL8 = New System.Windows.Forms.Label()
        Me.L_UM8 = New System.Windows.Forms.Label()
        Me.L_UR8 = New System.Windows.Forms.Label()
        Me.L_StZyk8 = New System.Windows.Forms.Label()
        Me.L_Sp8 = New System.Windows.Forms.Label()
        Me.L_Pr8 = New System.Windows.Forms.Label()
        Me.L_Vo8 = New System.Windows.Forms.Label()
        Me.L_ER8 = New System.Windows.Forms.Label()
        Me.CB_Mark8 = New System.Windows.Forms.CheckBox()
        Me.L_HeaNr9 = New System.Windows.Forms.Label()
        Me.L_Start9 = New System.Windows.Forms.Label()
        Me.L_OL9 = New System.Windows.Forms.Label()
        Me.L_OM9 = New System.Windows.Forms.Label()
        Me.L_OR9 = New System.Windows.Forms.Label()
        Me.L_UL9 = New System.Windows.Forms.Label()
        Me.L_UM9 = New System.Windows.Forms.Label()
        Me.L_UR9 = New System.Windows.Forms.Label()
        Me.L_StZyk9 = New System.Windows.Forms.Label()
        Me.L_Sp9 = New System.Windows.Forms.Label()
        Me.L_Pr9 = New System.Windows.Forms.Label()
        Me.L_Vo9 = New System.Windows.Forms.Label()
        Me.L_ER9 = New System.Windows.Forms.Label()
        Me.CB_Mark9 = New System.Windows.Forms.CheckBox()
        Me.L_HeaNr10 = New System.Windows.Forms.Label()
        Me.L_Start10 = New System.Windows.Forms.Label()
        Me.L_OL10 = New System.Windows.Forms.Label()
        Me.L_OM10 = New System.Windows.Forms.Label()
        Me.L_OR10 = New System.Windows.Forms.Label()
        Me.L_UL10 = New System.Windows.Forms.Label()
        Me.L_UM10 = New System.Windows.Forms.Label()
        Me.L_UR10 = New System.Windows.Forms.Label()
        Me.L_StZyk10 = New System.Windows.Forms.Label()
        Me.L_Sp10 = New System.Windows.Forms.Label()
        Me.L_Pr10 = New System.Windows.Forms.Label()
        Me.L_Vo10 = New System.Windows.Forms.Label()
        Me.L_ER10 = New System.Windows.Forms.Label()
        Me.CB_Mark10 = New System.Windows.Forms.CheckBox()
        Me.L_HeaNr11 = New System.Windows.Forms.Label()
        Me.L_Start11 = New System.Windows.Forms.Label()
        Me.L_OL11 = New System.Windows.Forms.Label()
        Me.L_OM11 = New System.Windows.Forms.Label()
        Me.L_OR11 = New System.Windows.Forms.Label()
        Me.L_UL11 = New System.Windows.Forms.Label()
        Me.L_UM11 = New System.Windows.Forms.Label()
        Me.L_UR11 = New System.Windows.Forms.Label()
        Me.L_StZyk11 = New System.Windows.Forms.Label()
        Me.L_Sp11 = New System.Windows.Forms.Label()
        Me.L_Pr11 = New System.Windows.Forms.Label()
        Me.L_Vo11 = New System.Windows.Forms.Label()
        Me.L_ER11 = New System.Windows.Forms.Label()
        Me.CB_Mark11 = New System.Windows.Forms.CheckBox()
        Me.L_HeaNr12 = New System.Windows.Forms.Label()
        Me.L_Start12 = New System.Windows.Forms.Label()
        Me.L_OL12 = New System.Windows.Forms.Label()
        Me.L_OM12 = New System.Windows.Forms.Label()
        Me.L_OR12 = New System.Windows.Forms.Label()
        Me.L_UL12 = New System.Windows.Forms.Label()
        Me.L_UM12 = New System.Windows.Forms.Label()
        Me.L_UR12 = New System.Windows.Forms.Label()
        Me.L_StZyk12 = New System.Windows.Forms.Label()
        Me.L_Sp12 = New System.Windows.Forms.Label()
        Me.L_Pr12 = New System.Windows.Forms.Label()
        Me.L_Vo12 = New System.Windows.Forms.Label()
        Me.L_ER12 = New System.Windows.Forms.Label()
        Me.CB_Mark12 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.L_RPave = New System.Windows.Forms.Label()
        Me.L_RVave = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.L_RPstd = New System.Windows.Forms.Label()
        Me.L_RVstd = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.L_RPmin = New System.Windows.Forms.Label()
        Me.L_RVmin = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.L_RPmed = New System.Windows.Forms.Label()
        Me.L_RVmed = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.L_RPmax = New System.Windows.Forms.Label()
        Me.L_RVmax = New System.Windows.Forms.Label()
        Me.L_refresh = New System.Windows.Forms.Label()
        Me.L_HistPress = New System.Windows.Forms.Label()
        Me.L_HistVolum = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.L_ProbeNeeded = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.L_ValidTestNeeded = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.L_ValidTestsDone = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.L_FailPre = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.L_FailVol = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.L_FailPinHole = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.L_FailTotal = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.L_MinPre = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.L_MinVol = New System.Windows.Forms.Label()
        Me.L_PassReject = New System.Windows.Forms.Label()
        Me.L_NameOfStandard = New System.Windows.Forms.Label()
        Me.L_LotSize = New System.Windows.Forms.Label()
        Me.L_QR = New System.Windows.Forms.Label()
        Me.L_Status = New System.Windows.Forms.Label()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GB_CurrentMeasurings.SuspendLayout()
        Me.GB_TableOfResults.SuspendLayout()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Left
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GB_CurrentMeasurings)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GB_TableOfResults)
        Me.SplitContainer1.Size = New System.Drawing.Size(450, 690)
        Me.SplitContainer1.SplitterDistance = 326
        Me.SplitContainer1.TabIndex = 1
        Me.SplitContainer1.TabStop = False
        '
        'GB_CurrentMeasurings
        '
        Me.GB_CurrentMeasurings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark1)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark2)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark3)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark4)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark5)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark6)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark7)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark8)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark9)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark10)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark11)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_HeaNr12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Start12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OL12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OM12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_OR12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UL12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UM12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_UR12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_StZyk12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Sp12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Pr12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_Vo12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.L_ER12)
        Me.GB_CurrentMeasurings.Controls.Add(Me.CB_Mark12)
        Me.GB_CurrentMeasurings.Location = New System.Drawing.Point(0, 0)
        Me.GB_CurrentMeasurings.Name = "GB_CurrentMeasurings"
        Me.GB_CurrentMeasurings.Size = New System.Drawing.Size(450, 323)
        Me.GB_CurrentMeasurings.TabIndex = 0
        Me.GB_CurrentMeasurings.TabStop = False
        Me.GB_CurrentMeasurings.Text = "Heads: start, in L P C, out B M U, cycle, L/min, kPa, liter, errors"
        '
        'GB_TableOfResults
        '
        Me.GB_TableOfResults.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GB_TableOfResults.Controls.Add(Me.C1FlexGrid1)
        Me.GB_TableOfResults.Location = New System.Drawing.Point(0, 0)
        Me.GB_TableOfResults.Name = "GB_TableOfResults"
        Me.GB_TableOfResults.Size = New System.Drawing.Size(450, 360)
        Me.GB_TableOfResults.TabIndex = 0
        Me.GB_TableOfResults.TabStop = False
        Me.GB_TableOfResults.Text = "Table of results"
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.Cols.Count = 8
        Me.C1FlexGrid1.Cols(0).Caption = ""
        Me.C1FlexGrid1.Cols(0).Width = 12
        Me.C1FlexGrid1.Cols(1).Caption = "No"
        Me.C1FlexGrid1.Cols(1).Width = 40
        Me.C1FlexGrid1.Cols(2).Caption = "Date"
        Me.C1FlexGrid1.Cols(2).Width = 75
        Me.C1FlexGrid1.Cols(3).Caption = "Time"
        Me.C1FlexGrid1.Cols(3).Width = 60
        Me.C1FlexGrid1.Cols(4).Caption = "Pressure"
        Me.C1FlexGrid1.Cols(4).Width = 60
        Me.C1FlexGrid1.Cols(5).Caption = "Volume"
        Me.C1FlexGrid1.Cols(5).Width = 60
        Me.C1FlexGrid1.Cols(6).Caption = "Status"
        Me.C1FlexGrid1.Cols(6).Width = 45
        Me.C1FlexGrid1.Cols(7).Caption = "Head"
        Me.C1FlexGrid1.Cols(7).Width = 45
        Me.C1FlexGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.Count = 1
        Me.C1FlexGrid1.TabIndex = 0
        '
        'C1Chart1
        '
        Me.C1Chart1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1Chart1.ChartArea.AxisX.Text = "Volume [liter]"
        Me.C1Chart1.ChartArea.AxisY.Text = "Pressure [kPa]"
        Me.C1Chart1.Location = New System.Drawing.Point(453, 0)
        Me.C1Chart1.Name = "C1Chart1"
        Me.C1Chart1.PropBag = ""
        Me.C1Chart1.Size = New System.Drawing.Size(547, 415)
        Me.C1Chart1.TabIndex = 0
        '
        'C1BarCode1
        '
        Me.C1BarCode1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.C1BarCode1.BackColor = System.Drawing.Color.White
        Me.C1BarCode1.CodeType = C1.BarCode.CodeType.QRCode
        Me.C1BarCode1.Location = New System.Drawing.Point(808, 230)
        Me.C1BarCode1.Name = "C1BarCode1"
        Me.C1BarCode1.Size = New System.Drawing.Size(180, 180)
        Me.C1BarCode1.Visible = False
        '
        'CB_SM
        '
        Me.CB_SM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CB_SM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_SM.Location = New System.Drawing.Point(456, 462)
        Me.CB_SM.Name = "CB_SM"
        Me.CB_SM.Size = New System.Drawing.Size(300, 21)
        Me.CB_SM.TabIndex = 30
        Me.C1SuperTooltip1.SetToolTip(Me.CB_SM, "choosen standard")
        '
        'B_Break
        '
        Me.B_Break.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.B_Break.Location = New System.Drawing.Point(762, 460)
        Me.B_Break.Name = "B_Break"
        Me.B_Break.Size = New System.Drawing.Size(120, 26)
        Me.B_Break.TabIndex = 31
        Me.B_Break.Text = "Break Test"
        Me.B_Break.UseVisualStyleBackColor = True
        '
        'L_HeaNr1
        '
        Me.L_HeaNr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr1.Location = New System.Drawing.Point(6, 18)
        Me.L_HeaNr1.Name = "L_HeaNr1"
        Me.L_HeaNr1.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr1.Text = "1"
        Me.L_HeaNr1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start1
        '
        Me.L_Start1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start1.Location = New System.Drawing.Point(36, 18)
        Me.L_Start1.Name = "L_Start1"
        Me.L_Start1.Size = New System.Drawing.Size(20, 20)
        Me.L_Start1.Text = ""
        Me.L_Start1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL1
        '
        Me.L_OL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL1.Location = New System.Drawing.Point(60, 18)
        Me.L_OL1.Name = "L_OL1"
        Me.L_OL1.Size = New System.Drawing.Size(20, 20)
        Me.L_OL1.Text = "L"
        Me.L_OL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM1
        '
        Me.L_OM1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM1.Location = New System.Drawing.Point(82, 18)
        Me.L_OM1.Name = "L_OM1"
        Me.L_OM1.Size = New System.Drawing.Size(20, 20)
        Me.L_OM1.Text = "P"
        Me.L_OM1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR1
        '
        Me.L_OR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR1.Location = New System.Drawing.Point(104, 18)
        Me.L_OR1.Name = "L_OR1"
        Me.L_OR1.Size = New System.Drawing.Size(20, 20)
        Me.L_OR1.Text = "C"
        Me.L_OR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL1
        '
        Me.L_UL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL1.Location = New System.Drawing.Point(130, 18)
        Me.L_UL1.Name = "L_UL1"
        Me.L_UL1.Size = New System.Drawing.Size(20, 20)
        Me.L_UL1.Text = "B"
        Me.L_UL1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM1
        '
        Me.L_UM1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM1.Location = New System.Drawing.Point(152, 18)
        Me.L_UM1.Name = "L_UM1"
        Me.L_UM1.Size = New System.Drawing.Size(20, 20)
        Me.L_UM1.Text = "M"
        Me.L_UM1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR1
        '
        Me.L_UR1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR1.Location = New System.Drawing.Point(174, 18)
        Me.L_UR1.Name = "L_UR1"
        Me.L_UR1.Size = New System.Drawing.Size(20, 20)
        Me.L_UR1.Text = "U"
        Me.L_UR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk1
        '
        Me.L_StZyk1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk1.Location = New System.Drawing.Point(200, 18)
        Me.L_StZyk1.Name = "L_StZyk1"
        Me.L_StZyk1.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk1.Text = ""
        Me.L_StZyk1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp1
        '
        Me.L_Sp1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp1.Location = New System.Drawing.Point(228, 18)
        Me.L_Sp1.Name = "L_Sp1"
        Me.L_Sp1.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp1.Text = "-.---"
        Me.L_Sp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr1
        '
        Me.L_Pr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr1.Location = New System.Drawing.Point(284, 18)
        Me.L_Pr1.Name = "L_Pr1"
        Me.L_Pr1.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr1.Text = "-.--"
        Me.L_Pr1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo1
        '
        Me.L_Vo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo1.Location = New System.Drawing.Point(338, 18)
        Me.L_Vo1.Name = "L_Vo1"
        Me.L_Vo1.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo1.Text = "-.--"
        Me.L_Vo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER1
        '
        Me.L_ER1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER1.Location = New System.Drawing.Point(392, 18)
        Me.L_ER1.Name = "L_ER1"
        Me.L_ER1.Size = New System.Drawing.Size(30, 20)
        Me.L_ER1.Text = ""
        Me.L_ER1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark1
        '
        Me.CB_Mark1.Location = New System.Drawing.Point(426, 18)
        Me.CB_Mark1.Name = "CB_Mark1"
        Me.CB_Mark1.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark1.TabIndex = 2
        Me.CB_Mark1.UseVisualStyleBackColor = False
        '
        'L_HeaNr2
        '
        Me.L_HeaNr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr2.Location = New System.Drawing.Point(6, 41)
        Me.L_HeaNr2.Name = "L_HeaNr2"
        Me.L_HeaNr2.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr2.Text = "2"
        Me.L_HeaNr2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start2
        '
        Me.L_Start2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start2.Location = New System.Drawing.Point(36, 41)
        Me.L_Start2.Name = "L_Start2"
        Me.L_Start2.Size = New System.Drawing.Size(20, 20)
        Me.L_Start2.Text = ""
        Me.L_Start2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL2
        '
        Me.L_OL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL2.Location = New System.Drawing.Point(60, 41)
        Me.L_OL2.Name = "L_OL2"
        Me.L_OL2.Size = New System.Drawing.Size(20, 20)
        Me.L_OL2.Text = "L"
        Me.L_OL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM2
        '
        Me.L_OM2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM2.Location = New System.Drawing.Point(82, 41)
        Me.L_OM2.Name = "L_OM2"
        Me.L_OM2.Size = New System.Drawing.Size(20, 20)
        Me.L_OM2.Text = "P"
        Me.L_OM2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR2
        '
        Me.L_OR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR2.Location = New System.Drawing.Point(104, 41)
        Me.L_OR2.Name = "L_OR2"
        Me.L_OR2.Size = New System.Drawing.Size(20, 20)
        Me.L_OR2.Text = "C"
        Me.L_OR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL2
        '
        Me.L_UL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL2.Location = New System.Drawing.Point(130, 41)
        Me.L_UL2.Name = "L_UL2"
        Me.L_UL2.Size = New System.Drawing.Size(20, 20)
        Me.L_UL2.Text = "B"
        Me.L_UL2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM2
        '
        Me.L_UM2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM2.Location = New System.Drawing.Point(152, 41)
        Me.L_UM2.Name = "L_UM2"
        Me.L_UM2.Size = New System.Drawing.Size(20, 20)
        Me.L_UM2.Text = "M"
        Me.L_UM2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR2
        '
        Me.L_UR2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR2.Location = New System.Drawing.Point(174, 41)
        Me.L_UR2.Name = "L_UR2"
        Me.L_UR2.Size = New System.Drawing.Size(20, 20)
        Me.L_UR2.Text = "U"
        Me.L_UR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk2
        '
        Me.L_StZyk2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk2.Location = New System.Drawing.Point(200, 41)
        Me.L_StZyk2.Name = "L_StZyk2"
        Me.L_StZyk2.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk2.Text = ""
        Me.L_StZyk2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp2
        '
        Me.L_Sp2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp2.Location = New System.Drawing.Point(228, 41)
        Me.L_Sp2.Name = "L_Sp2"
        Me.L_Sp2.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp2.Text = "-.---"
        Me.L_Sp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr2
        '
        Me.L_Pr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr2.Location = New System.Drawing.Point(284, 41)
        Me.L_Pr2.Name = "L_Pr2"
        Me.L_Pr2.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr2.Text = "-.--"
        Me.L_Pr2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo2
        '
        Me.L_Vo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo2.Location = New System.Drawing.Point(338, 41)
        Me.L_Vo2.Name = "L_Vo2"
        Me.L_Vo2.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo2.Text = "-.--"
        Me.L_Vo2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER2
        '
        Me.L_ER2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER2.Location = New System.Drawing.Point(392, 41)
        Me.L_ER2.Name = "L_ER2"
        Me.L_ER2.Size = New System.Drawing.Size(30, 20)
        Me.L_ER2.Text = ""
        Me.L_ER2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark2
        '
        Me.CB_Mark2.Location = New System.Drawing.Point(426, 41)
        Me.CB_Mark2.Name = "CB_Mark2"
        Me.CB_Mark2.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark2.TabIndex = 4
        Me.CB_Mark2.UseVisualStyleBackColor = False
        '
        'L_HeaNr3
        '
        Me.L_HeaNr3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr3.Location = New System.Drawing.Point(6, 64)
        Me.L_HeaNr3.Name = "L_HeaNr3"
        Me.L_HeaNr3.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr3.Text = "3"
        Me.L_HeaNr3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start3
        '
        Me.L_Start3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start3.Location = New System.Drawing.Point(36, 64)
        Me.L_Start3.Name = "L_Start3"
        Me.L_Start3.Size = New System.Drawing.Size(20, 20)
        Me.L_Start3.Text = ""
        Me.L_Start3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL3
        '
        Me.L_OL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL3.Location = New System.Drawing.Point(60, 64)
        Me.L_OL3.Name = "L_OL3"
        Me.L_OL3.Size = New System.Drawing.Size(20, 20)
        Me.L_OL3.Text = "L"
        Me.L_OL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM3
        '
        Me.L_OM3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM3.Location = New System.Drawing.Point(82, 64)
        Me.L_OM3.Name = "L_OM3"
        Me.L_OM3.Size = New System.Drawing.Size(20, 20)
        Me.L_OM3.Text = "P"
        Me.L_OM3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR3
        '
        Me.L_OR3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR3.Location = New System.Drawing.Point(104, 64)
        Me.L_OR3.Name = "L_OR3"
        Me.L_OR3.Size = New System.Drawing.Size(20, 20)
        Me.L_OR3.Text = "C"
        Me.L_OR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL3
        '
        Me.L_UL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL3.Location = New System.Drawing.Point(130, 64)
        Me.L_UL3.Name = "L_UL3"
        Me.L_UL3.Size = New System.Drawing.Size(20, 20)
        Me.L_UL3.Text = "B"
        Me.L_UL3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM3
        '
        Me.L_UM3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM3.Location = New System.Drawing.Point(152, 64)
        Me.L_UM3.Name = "L_UM3"
        Me.L_UM3.Size = New System.Drawing.Size(20, 20)
        Me.L_UM3.Text = "M"
        Me.L_UM3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR3
        '
        Me.L_UR3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR3.Location = New System.Drawing.Point(174, 64)
        Me.L_UR3.Name = "L_UR3"
        Me.L_UR3.Size = New System.Drawing.Size(20, 20)
        Me.L_UR3.Text = "U"
        Me.L_UR3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk3
        '
        Me.L_StZyk3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk3.Location = New System.Drawing.Point(200, 64)
        Me.L_StZyk3.Name = "L_StZyk3"
        Me.L_StZyk3.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk3.Text = ""
        Me.L_StZyk3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp3
        '
        Me.L_Sp3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp3.Location = New System.Drawing.Point(228, 64)
        Me.L_Sp3.Name = "L_Sp3"
        Me.L_Sp3.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp3.Text = "-.---"
        Me.L_Sp3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr3
        '
        Me.L_Pr3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr3.Location = New System.Drawing.Point(284, 64)
        Me.L_Pr3.Name = "L_Pr3"
        Me.L_Pr3.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr3.Text = "-.--"
        Me.L_Pr3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo3
        '
        Me.L_Vo3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo3.Location = New System.Drawing.Point(338, 64)
        Me.L_Vo3.Name = "L_Vo3"
        Me.L_Vo3.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo3.Text = "-.--"
        Me.L_Vo3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER3
        '
        Me.L_ER3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER3.Location = New System.Drawing.Point(392, 64)
        Me.L_ER3.Name = "L_ER3"
        Me.L_ER3.Size = New System.Drawing.Size(30, 20)
        Me.L_ER3.Text = ""
        Me.L_ER3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark3
        '
        Me.CB_Mark3.Location = New System.Drawing.Point(426, 64)
        Me.CB_Mark3.Name = "CB_Mark3"
        Me.CB_Mark3.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark3.TabIndex = 6
        Me.CB_Mark3.UseVisualStyleBackColor = False
        '
        'L_HeaNr4
        '
        Me.L_HeaNr4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr4.Location = New System.Drawing.Point(6, 87)
        Me.L_HeaNr4.Name = "L_HeaNr4"
        Me.L_HeaNr4.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr4.Text = "4"
        Me.L_HeaNr4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start4
        '
        Me.L_Start4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start4.Location = New System.Drawing.Point(36, 87)
        Me.L_Start4.Name = "L_Start4"
        Me.L_Start4.Size = New System.Drawing.Size(20, 20)
        Me.L_Start4.Text = ""
        Me.L_Start4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL4
        '
        Me.L_OL4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL4.Location = New System.Drawing.Point(60, 87)
        Me.L_OL4.Name = "L_OL4"
        Me.L_OL4.Size = New System.Drawing.Size(20, 20)
        Me.L_OL4.Text = "L"
        Me.L_OL4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM4
        '
        Me.L_OM4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM4.Location = New System.Drawing.Point(82, 87)
        Me.L_OM4.Name = "L_OM4"
        Me.L_OM4.Size = New System.Drawing.Size(20, 20)
        Me.L_OM4.Text = "P"
        Me.L_OM4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR4
        '
        Me.L_OR4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR4.Location = New System.Drawing.Point(104, 87)
        Me.L_OR4.Name = "L_OR4"
        Me.L_OR4.Size = New System.Drawing.Size(20, 20)
        Me.L_OR4.Text = "C"
        Me.L_OR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL4
        '
        Me.L_UL4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL4.Location = New System.Drawing.Point(130, 87)
        Me.L_UL4.Name = "L_UL4"
        Me.L_UL4.Size = New System.Drawing.Size(20, 20)
        Me.L_UL4.Text = "B"
        Me.L_UL4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM4
        '
        Me.L_UM4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM4.Location = New System.Drawing.Point(152, 87)
        Me.L_UM4.Name = "L_UM4"
        Me.L_UM4.Size = New System.Drawing.Size(20, 20)
        Me.L_UM4.Text = "M"
        Me.L_UM4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR4
        '
        Me.L_UR4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR4.Location = New System.Drawing.Point(174, 87)
        Me.L_UR4.Name = "L_UR4"
        Me.L_UR4.Size = New System.Drawing.Size(20, 20)
        Me.L_UR4.Text = "U"
        Me.L_UR4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk4
        '
        Me.L_StZyk4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk4.Location = New System.Drawing.Point(200, 87)
        Me.L_StZyk4.Name = "L_StZyk4"
        Me.L_StZyk4.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk4.Text = ""
        Me.L_StZyk4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp4
        '
        Me.L_Sp4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp4.Location = New System.Drawing.Point(228, 87)
        Me.L_Sp4.Name = "L_Sp4"
        Me.L_Sp4.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp4.Text = "-.---"
        Me.L_Sp4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr4
        '
        Me.L_Pr4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr4.Location = New System.Drawing.Point(284, 87)
        Me.L_Pr4.Name = "L_Pr4"
        Me.L_Pr4.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr4.Text = "-.--"
        Me.L_Pr4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo4
        '
        Me.L_Vo4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo4.Location = New System.Drawing.Point(338, 87)
        Me.L_Vo4.Name = "L_Vo4"
        Me.L_Vo4.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo4.Text = "-.--"
        Me.L_Vo4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER4
        '
        Me.L_ER4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER4.Location = New System.Drawing.Point(392, 87)
        Me.L_ER4.Name = "L_ER4"
        Me.L_ER4.Size = New System.Drawing.Size(30, 20)
        Me.L_ER4.Text = ""
        Me.L_ER4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark4
        '
        Me.CB_Mark4.Location = New System.Drawing.Point(426, 87)
        Me.CB_Mark4.Name = "CB_Mark4"
        Me.CB_Mark4.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark4.TabIndex = 8
        Me.CB_Mark4.UseVisualStyleBackColor = False
        '
        'L_HeaNr5
        '
        Me.L_HeaNr5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr5.Location = New System.Drawing.Point(6, 110)
        Me.L_HeaNr5.Name = "L_HeaNr5"
        Me.L_HeaNr5.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr5.Text = "5"
        Me.L_HeaNr5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start5
        '
        Me.L_Start5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start5.Location = New System.Drawing.Point(36, 110)
        Me.L_Start5.Name = "L_Start5"
        Me.L_Start5.Size = New System.Drawing.Size(20, 20)
        Me.L_Start5.Text = ""
        Me.L_Start5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL5
        '
        Me.L_OL5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL5.Location = New System.Drawing.Point(60, 110)
        Me.L_OL5.Name = "L_OL5"
        Me.L_OL5.Size = New System.Drawing.Size(20, 20)
        Me.L_OL5.Text = "L"
        Me.L_OL5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM5
        '
        Me.L_OM5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM5.Location = New System.Drawing.Point(82, 110)
        Me.L_OM5.Name = "L_OM5"
        Me.L_OM5.Size = New System.Drawing.Size(20, 20)
        Me.L_OM5.Text = "P"
        Me.L_OM5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR5
        '
        Me.L_OR5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR5.Location = New System.Drawing.Point(104, 110)
        Me.L_OR5.Name = "L_OR5"
        Me.L_OR5.Size = New System.Drawing.Size(20, 20)
        Me.L_OR5.Text = "C"
        Me.L_OR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL5
        '
        Me.L_UL5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL5.Location = New System.Drawing.Point(130, 110)
        Me.L_UL5.Name = "L_UL5"
        Me.L_UL5.Size = New System.Drawing.Size(20, 20)
        Me.L_UL5.Text = "B"
        Me.L_UL5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM5
        '
        Me.L_UM5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM5.Location = New System.Drawing.Point(152, 110)
        Me.L_UM5.Name = "L_UM5"
        Me.L_UM5.Size = New System.Drawing.Size(20, 20)
        Me.L_UM5.Text = "M"
        Me.L_UM5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR5
        '
        Me.L_UR5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR5.Location = New System.Drawing.Point(174, 110)
        Me.L_UR5.Name = "L_UR5"
        Me.L_UR5.Size = New System.Drawing.Size(20, 20)
        Me.L_UR5.Text = "U"
        Me.L_UR5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk5
        '
        Me.L_StZyk5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk5.Location = New System.Drawing.Point(200, 110)
        Me.L_StZyk5.Name = "L_StZyk5"
        Me.L_StZyk5.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk5.Text = ""
        Me.L_StZyk5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp5
        '
        Me.L_Sp5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp5.Location = New System.Drawing.Point(228, 110)
        Me.L_Sp5.Name = "L_Sp5"
        Me.L_Sp5.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp5.Text = "-.---"
        Me.L_Sp5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr5
        '
        Me.L_Pr5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr5.Location = New System.Drawing.Point(284, 110)
        Me.L_Pr5.Name = "L_Pr5"
        Me.L_Pr5.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr5.Text = "-.--"
        Me.L_Pr5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo5
        '
        Me.L_Vo5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo5.Location = New System.Drawing.Point(338, 110)
        Me.L_Vo5.Name = "L_Vo5"
        Me.L_Vo5.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo5.Text = "-.--"
        Me.L_Vo5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER5
        '
        Me.L_ER5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER5.Location = New System.Drawing.Point(392, 110)
        Me.L_ER5.Name = "L_ER5"
        Me.L_ER5.Size = New System.Drawing.Size(30, 20)
        Me.L_ER5.Text = ""
        Me.L_ER5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark5
        '
        Me.CB_Mark5.Location = New System.Drawing.Point(426, 110)
        Me.CB_Mark5.Name = "CB_Mark5"
        Me.CB_Mark5.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark5.TabIndex = 10
        Me.CB_Mark5.UseVisualStyleBackColor = False
        '
        'L_HeaNr6
        '
        Me.L_HeaNr6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr6.Location = New System.Drawing.Point(6, 133)
        Me.L_HeaNr6.Name = "L_HeaNr6"
        Me.L_HeaNr6.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr6.Text = "6"
        Me.L_HeaNr6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start6
        '
        Me.L_Start6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start6.Location = New System.Drawing.Point(36, 133)
        Me.L_Start6.Name = "L_Start6"
        Me.L_Start6.Size = New System.Drawing.Size(20, 20)
        Me.L_Start6.Text = ""
        Me.L_Start6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL6
        '
        Me.L_OL6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL6.Location = New System.Drawing.Point(60, 133)
        Me.L_OL6.Name = "L_OL6"
        Me.L_OL6.Size = New System.Drawing.Size(20, 20)
        Me.L_OL6.Text = "L"
        Me.L_OL6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM6
        '
        Me.L_OM6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM6.Location = New System.Drawing.Point(82, 133)
        Me.L_OM6.Name = "L_OM6"
        Me.L_OM6.Size = New System.Drawing.Size(20, 20)
        Me.L_OM6.Text = "P"
        Me.L_OM6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR6
        '
        Me.L_OR6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR6.Location = New System.Drawing.Point(104, 133)
        Me.L_OR6.Name = "L_OR6"
        Me.L_OR6.Size = New System.Drawing.Size(20, 20)
        Me.L_OR6.Text = "C"
        Me.L_OR6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL6
        '
        Me.L_UL6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL6.Location = New System.Drawing.Point(130, 133)
        Me.L_UL6.Name = "L_UL6"
        Me.L_UL6.Size = New System.Drawing.Size(20, 20)
        Me.L_UL6.Text = "B"
        Me.L_UL6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM6
        '
        Me.L_UM6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM6.Location = New System.Drawing.Point(152, 133)
        Me.L_UM6.Name = "L_UM6"
        Me.L_UM6.Size = New System.Drawing.Size(20, 20)
        Me.L_UM6.Text = "M"
        Me.L_UM6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR6
        '
        Me.L_UR6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR6.Location = New System.Drawing.Point(174, 133)
        Me.L_UR6.Name = "L_UR6"
        Me.L_UR6.Size = New System.Drawing.Size(20, 20)
        Me.L_UR6.Text = "U"
        Me.L_UR6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk6
        '
        Me.L_StZyk6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk6.Location = New System.Drawing.Point(200, 133)
        Me.L_StZyk6.Name = "L_StZyk6"
        Me.L_StZyk6.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk6.Text = ""
        Me.L_StZyk6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp6
        '
        Me.L_Sp6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp6.Location = New System.Drawing.Point(228, 133)
        Me.L_Sp6.Name = "L_Sp6"
        Me.L_Sp6.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp6.Text = "-.---"
        Me.L_Sp6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr6
        '
        Me.L_Pr6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr6.Location = New System.Drawing.Point(284, 133)
        Me.L_Pr6.Name = "L_Pr6"
        Me.L_Pr6.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr6.Text = "-.--"
        Me.L_Pr6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo6
        '
        Me.L_Vo6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo6.Location = New System.Drawing.Point(338, 133)
        Me.L_Vo6.Name = "L_Vo6"
        Me.L_Vo6.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo6.Text = "-.--"
        Me.L_Vo6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER6
        '
        Me.L_ER6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER6.Location = New System.Drawing.Point(392, 133)
        Me.L_ER6.Name = "L_ER6"
        Me.L_ER6.Size = New System.Drawing.Size(30, 20)
        Me.L_ER6.Text = ""
        Me.L_ER6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark6
        '
        Me.CB_Mark6.Location = New System.Drawing.Point(426, 133)
        Me.CB_Mark6.Name = "CB_Mark6"
        Me.CB_Mark6.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark6.TabIndex = 12
        Me.CB_Mark6.UseVisualStyleBackColor = False
        '
        'L_HeaNr7
        '
        Me.L_HeaNr7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr7.Location = New System.Drawing.Point(6, 156)
        Me.L_HeaNr7.Name = "L_HeaNr7"
        Me.L_HeaNr7.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr7.Text = "7"
        Me.L_HeaNr7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start7
        '
        Me.L_Start7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start7.Location = New System.Drawing.Point(36, 156)
        Me.L_Start7.Name = "L_Start7"
        Me.L_Start7.Size = New System.Drawing.Size(20, 20)
        Me.L_Start7.Text = ""
        Me.L_Start7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL7
        '
        Me.L_OL7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL7.Location = New System.Drawing.Point(60, 156)
        Me.L_OL7.Name = "L_OL7"
        Me.L_OL7.Size = New System.Drawing.Size(20, 20)
        Me.L_OL7.Text = "L"
        Me.L_OL7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM7
        '
        Me.L_OM7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM7.Location = New System.Drawing.Point(82, 156)
        Me.L_OM7.Name = "L_OM7"
        Me.L_OM7.Size = New System.Drawing.Size(20, 20)
        Me.L_OM7.Text = "P"
        Me.L_OM7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR7
        '
        Me.L_OR7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR7.Location = New System.Drawing.Point(104, 156)
        Me.L_OR7.Name = "L_OR7"
        Me.L_OR7.Size = New System.Drawing.Size(20, 20)
        Me.L_OR7.Text = "C"
        Me.L_OR7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL7
        '
        Me.L_UL7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL7.Location = New System.Drawing.Point(130, 156)
        Me.L_UL7.Name = "L_UL7"
        Me.L_UL7.Size = New System.Drawing.Size(20, 20)
        Me.L_UL7.Text = "B"
        Me.L_UL7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM7
        '
        Me.L_UM7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM7.Location = New System.Drawing.Point(152, 156)
        Me.L_UM7.Name = "L_UM7"
        Me.L_UM7.Size = New System.Drawing.Size(20, 20)
        Me.L_UM7.Text = "M"
        Me.L_UM7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR7
        '
        Me.L_UR7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR7.Location = New System.Drawing.Point(174, 156)
        Me.L_UR7.Name = "L_UR7"
        Me.L_UR7.Size = New System.Drawing.Size(20, 20)
        Me.L_UR7.Text = "U"
        Me.L_UR7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk7
        '
        Me.L_StZyk7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk7.Location = New System.Drawing.Point(200, 156)
        Me.L_StZyk7.Name = "L_StZyk7"
        Me.L_StZyk7.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk7.Text = ""
        Me.L_StZyk7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp7
        '
        Me.L_Sp7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp7.Location = New System.Drawing.Point(228, 156)
        Me.L_Sp7.Name = "L_Sp7"
        Me.L_Sp7.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp7.Text = "-.---"
        Me.L_Sp7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr7
        '
        Me.L_Pr7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr7.Location = New System.Drawing.Point(284, 156)
        Me.L_Pr7.Name = "L_Pr7"
        Me.L_Pr7.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr7.Text = "-.--"
        Me.L_Pr7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo7
        '
        Me.L_Vo7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo7.Location = New System.Drawing.Point(338, 156)
        Me.L_Vo7.Name = "L_Vo7"
        Me.L_Vo7.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo7.Text = "-.--"
        Me.L_Vo7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER7
        '
        Me.L_ER7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER7.Location = New System.Drawing.Point(392, 156)
        Me.L_ER7.Name = "L_ER7"
        Me.L_ER7.Size = New System.Drawing.Size(30, 20)
        Me.L_ER7.Text = ""
        Me.L_ER7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark7
        '
        Me.CB_Mark7.Location = New System.Drawing.Point(426, 156)
        Me.CB_Mark7.Name = "CB_Mark7"
        Me.CB_Mark7.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark7.TabIndex = 14
        Me.CB_Mark7.UseVisualStyleBackColor = False
        '
        'L_HeaNr8
        '
        Me.L_HeaNr8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr8.Location = New System.Drawing.Point(6, 179)
        Me.L_HeaNr8.Name = "L_HeaNr8"
        Me.L_HeaNr8.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr8.Text = "8"
        Me.L_HeaNr8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start8
        '
        Me.L_Start8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start8.Location = New System.Drawing.Point(36, 179)
        Me.L_Start8.Name = "L_Start8"
        Me.L_Start8.Size = New System.Drawing.Size(20, 20)
        Me.L_Start8.Text = ""
        Me.L_Start8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL8
        '
        Me.L_OL8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL8.Location = New System.Drawing.Point(60, 179)
        Me.L_OL8.Name = "L_OL8"
        Me.L_OL8.Size = New System.Drawing.Size(20, 20)
        Me.L_OL8.Text = "L"
        Me.L_OL8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM8
        '
        Me.L_OM8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM8.Location = New System.Drawing.Point(82, 179)
        Me.L_OM8.Name = "L_OM8"
        Me.L_OM8.Size = New System.Drawing.Size(20, 20)
        Me.L_OM8.Text = "P"
        Me.L_OM8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR8
        '
        Me.L_OR8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR8.Location = New System.Drawing.Point(104, 179)
        Me.L_OR8.Name = "L_OR8"
        Me.L_OR8.Size = New System.Drawing.Size(20, 20)
        Me.L_OR8.Text = "C"
        Me.L_OR8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL8
        '
        Me.L_UL8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL8.Location = New System.Drawing.Point(130, 179)
        Me.L_UL8.Name = "L_UL8"
        Me.L_UL8.Size = New System.Drawing.Size(20, 20)
        Me.L_UL8.Text = "B"
        Me.L_UL8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM8
        '
        Me.L_UM8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM8.Location = New System.Drawing.Point(152, 179)
        Me.L_UM8.Name = "L_UM8"
        Me.L_UM8.Size = New System.Drawing.Size(20, 20)
        Me.L_UM8.Text = "M"
        Me.L_UM8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR8
        '
        Me.L_UR8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR8.Location = New System.Drawing.Point(174, 179)
        Me.L_UR8.Name = "L_UR8"
        Me.L_UR8.Size = New System.Drawing.Size(20, 20)
        Me.L_UR8.Text = "U"
        Me.L_UR8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk8
        '
        Me.L_StZyk8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk8.Location = New System.Drawing.Point(200, 179)
        Me.L_StZyk8.Name = "L_StZyk8"
        Me.L_StZyk8.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk8.Text = ""
        Me.L_StZyk8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp8
        '
        Me.L_Sp8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp8.Location = New System.Drawing.Point(228, 179)
        Me.L_Sp8.Name = "L_Sp8"
        Me.L_Sp8.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp8.Text = "-.---"
        Me.L_Sp8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr8
        '
        Me.L_Pr8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr8.Location = New System.Drawing.Point(284, 179)
        Me.L_Pr8.Name = "L_Pr8"
        Me.L_Pr8.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr8.Text = "-.--"
        Me.L_Pr8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo8
        '
        Me.L_Vo8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo8.Location = New System.Drawing.Point(338, 179)
        Me.L_Vo8.Name = "L_Vo8"
        Me.L_Vo8.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo8.Text = "-.--"
        Me.L_Vo8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER8
        '
        Me.L_ER8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER8.Location = New System.Drawing.Point(392, 179)
        Me.L_ER8.Name = "L_ER8"
        Me.L_ER8.Size = New System.Drawing.Size(30, 20)
        Me.L_ER8.Text = ""
        Me.L_ER8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark8
        '
        Me.CB_Mark8.Location = New System.Drawing.Point(426, 179)
        Me.CB_Mark8.Name = "CB_Mark8"
        Me.CB_Mark8.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark8.TabIndex = 16
        Me.CB_Mark8.UseVisualStyleBackColor = False
        '
        'L_HeaNr9
        '
        Me.L_HeaNr9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr9.Location = New System.Drawing.Point(6, 202)
        Me.L_HeaNr9.Name = "L_HeaNr9"
        Me.L_HeaNr9.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr9.Text = "9"
        Me.L_HeaNr9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start9
        '
        Me.L_Start9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start9.Location = New System.Drawing.Point(36, 202)
        Me.L_Start9.Name = "L_Start9"
        Me.L_Start9.Size = New System.Drawing.Size(20, 20)
        Me.L_Start9.Text = ""
        Me.L_Start9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL9
        '
        Me.L_OL9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL9.Location = New System.Drawing.Point(60, 202)
        Me.L_OL9.Name = "L_OL9"
        Me.L_OL9.Size = New System.Drawing.Size(20, 20)
        Me.L_OL9.Text = "L"
        Me.L_OL9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM9
        '
        Me.L_OM9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM9.Location = New System.Drawing.Point(82, 202)
        Me.L_OM9.Name = "L_OM9"
        Me.L_OM9.Size = New System.Drawing.Size(20, 20)
        Me.L_OM9.Text = "P"
        Me.L_OM9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR9
        '
        Me.L_OR9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR9.Location = New System.Drawing.Point(104, 202)
        Me.L_OR9.Name = "L_OR9"
        Me.L_OR9.Size = New System.Drawing.Size(20, 20)
        Me.L_OR9.Text = "C"
        Me.L_OR9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL9
        '
        Me.L_UL9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL9.Location = New System.Drawing.Point(130, 202)
        Me.L_UL9.Name = "L_UL9"
        Me.L_UL9.Size = New System.Drawing.Size(20, 20)
        Me.L_UL9.Text = "B"
        Me.L_UL9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM9
        '
        Me.L_UM9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM9.Location = New System.Drawing.Point(152, 202)
        Me.L_UM9.Name = "L_UM9"
        Me.L_UM9.Size = New System.Drawing.Size(20, 20)
        Me.L_UM9.Text = "M"
        Me.L_UM9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR9
        '
        Me.L_UR9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR9.Location = New System.Drawing.Point(174, 202)
        Me.L_UR9.Name = "L_UR9"
        Me.L_UR9.Size = New System.Drawing.Size(20, 20)
        Me.L_UR9.Text = "U"
        Me.L_UR9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk9
        '
        Me.L_StZyk9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk9.Location = New System.Drawing.Point(200, 202)
        Me.L_StZyk9.Name = "L_StZyk9"
        Me.L_StZyk9.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk9.Text = ""
        Me.L_StZyk9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp9
        '
        Me.L_Sp9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp9.Location = New System.Drawing.Point(228, 202)
        Me.L_Sp9.Name = "L_Sp9"
        Me.L_Sp9.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp9.Text = "-.---"
        Me.L_Sp9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr9
        '
        Me.L_Pr9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr9.Location = New System.Drawing.Point(284, 202)
        Me.L_Pr9.Name = "L_Pr9"
        Me.L_Pr9.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr9.Text = "-.--"
        Me.L_Pr9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo9
        '
        Me.L_Vo9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo9.Location = New System.Drawing.Point(338, 202)
        Me.L_Vo9.Name = "L_Vo9"
        Me.L_Vo9.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo9.Text = "-.--"
        Me.L_Vo9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER9
        '
        Me.L_ER9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER9.Location = New System.Drawing.Point(392, 202)
        Me.L_ER9.Name = "L_ER9"
        Me.L_ER9.Size = New System.Drawing.Size(30, 20)
        Me.L_ER9.Text = ""
        Me.L_ER9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark9
        '
        Me.CB_Mark9.Location = New System.Drawing.Point(426, 202)
        Me.CB_Mark9.Name = "CB_Mark9"
        Me.CB_Mark9.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark9.TabIndex = 18
        Me.CB_Mark9.UseVisualStyleBackColor = False
        '
        'L_HeaNr10
        '
        Me.L_HeaNr10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr10.Location = New System.Drawing.Point(6, 225)
        Me.L_HeaNr10.Name = "L_HeaNr10"
        Me.L_HeaNr10.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr10.Text = "10"
        Me.L_HeaNr10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start10
        '
        Me.L_Start10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start10.Location = New System.Drawing.Point(36, 225)
        Me.L_Start10.Name = "L_Start10"
        Me.L_Start10.Size = New System.Drawing.Size(20, 20)
        Me.L_Start10.Text = ""
        Me.L_Start10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL10
        '
        Me.L_OL10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL10.Location = New System.Drawing.Point(60, 225)
        Me.L_OL10.Name = "L_OL10"
        Me.L_OL10.Size = New System.Drawing.Size(20, 20)
        Me.L_OL10.Text = "L"
        Me.L_OL10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM10
        '
        Me.L_OM10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM10.Location = New System.Drawing.Point(82, 225)
        Me.L_OM10.Name = "L_OM10"
        Me.L_OM10.Size = New System.Drawing.Size(20, 20)
        Me.L_OM10.Text = "P"
        Me.L_OM10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR10
        '
        Me.L_OR10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR10.Location = New System.Drawing.Point(104, 225)
        Me.L_OR10.Name = "L_OR10"
        Me.L_OR10.Size = New System.Drawing.Size(20, 20)
        Me.L_OR10.Text = "C"
        Me.L_OR10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL10
        '
        Me.L_UL10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL10.Location = New System.Drawing.Point(130, 225)
        Me.L_UL10.Name = "L_UL10"
        Me.L_UL10.Size = New System.Drawing.Size(20, 20)
        Me.L_UL10.Text = "B"
        Me.L_UL10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM10
        '
        Me.L_UM10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM10.Location = New System.Drawing.Point(152, 225)
        Me.L_UM10.Name = "L_UM10"
        Me.L_UM10.Size = New System.Drawing.Size(20, 20)
        Me.L_UM10.Text = "M"
        Me.L_UM10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR10
        '
        Me.L_UR10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR10.Location = New System.Drawing.Point(174, 225)
        Me.L_UR10.Name = "L_UR10"
        Me.L_UR10.Size = New System.Drawing.Size(20, 20)
        Me.L_UR10.Text = "U"
        Me.L_UR10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk10
        '
        Me.L_StZyk10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk10.Location = New System.Drawing.Point(200, 225)
        Me.L_StZyk10.Name = "L_StZyk10"
        Me.L_StZyk10.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk10.Text = ""
        Me.L_StZyk10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp10
        '
        Me.L_Sp10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp10.Location = New System.Drawing.Point(228, 225)
        Me.L_Sp10.Name = "L_Sp10"
        Me.L_Sp10.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp10.Text = "-.---"
        Me.L_Sp10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr10
        '
        Me.L_Pr10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr10.Location = New System.Drawing.Point(284, 225)
        Me.L_Pr10.Name = "L_Pr10"
        Me.L_Pr10.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr10.Text = "-.--"
        Me.L_Pr10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo10
        '
        Me.L_Vo10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo10.Location = New System.Drawing.Point(338, 225)
        Me.L_Vo10.Name = "L_Vo10"
        Me.L_Vo10.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo10.Text = "-.--"
        Me.L_Vo10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER10
        '
        Me.L_ER10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER10.Location = New System.Drawing.Point(392, 225)
        Me.L_ER10.Name = "L_ER10"
        Me.L_ER10.Size = New System.Drawing.Size(30, 20)
        Me.L_ER10.Text = ""
        Me.L_ER10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark10
        '
        Me.CB_Mark10.Location = New System.Drawing.Point(426, 225)
        Me.CB_Mark10.Name = "CB_Mark10"
        Me.CB_Mark10.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark10.TabIndex = 20
        Me.CB_Mark10.UseVisualStyleBackColor = False
        '
        'L_HeaNr11
        '
        Me.L_HeaNr11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr11.Location = New System.Drawing.Point(6, 248)
        Me.L_HeaNr11.Name = "L_HeaNr11"
        Me.L_HeaNr11.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr11.Text = "11"
        Me.L_HeaNr11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start11
        '
        Me.L_Start11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start11.Location = New System.Drawing.Point(36, 248)
        Me.L_Start11.Name = "L_Start11"
        Me.L_Start11.Size = New System.Drawing.Size(20, 20)
        Me.L_Start11.Text = ""
        Me.L_Start11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL11
        '
        Me.L_OL11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL11.Location = New System.Drawing.Point(60, 248)
        Me.L_OL11.Name = "L_OL11"
        Me.L_OL11.Size = New System.Drawing.Size(20, 20)
        Me.L_OL11.Text = "L"
        Me.L_OL11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM11
        '
        Me.L_OM11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM11.Location = New System.Drawing.Point(82, 248)
        Me.L_OM11.Name = "L_OM11"
        Me.L_OM11.Size = New System.Drawing.Size(20, 20)
        Me.L_OM11.Text = "P"
        Me.L_OM11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR11
        '
        Me.L_OR11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR11.Location = New System.Drawing.Point(104, 248)
        Me.L_OR11.Name = "L_OR11"
        Me.L_OR11.Size = New System.Drawing.Size(20, 20)
        Me.L_OR11.Text = "C"
        Me.L_OR11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL11
        '
        Me.L_UL11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL11.Location = New System.Drawing.Point(130, 248)
        Me.L_UL11.Name = "L_UL11"
        Me.L_UL11.Size = New System.Drawing.Size(20, 20)
        Me.L_UL11.Text = "B"
        Me.L_UL11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM11
        '
        Me.L_UM11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM11.Location = New System.Drawing.Point(152, 248)
        Me.L_UM11.Name = "L_UM11"
        Me.L_UM11.Size = New System.Drawing.Size(20, 20)
        Me.L_UM11.Text = "M"
        Me.L_UM11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR11
        '
        Me.L_UR11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR11.Location = New System.Drawing.Point(174, 248)
        Me.L_UR11.Name = "L_UR11"
        Me.L_UR11.Size = New System.Drawing.Size(20, 20)
        Me.L_UR11.Text = "U"
        Me.L_UR11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk11
        '
        Me.L_StZyk11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk11.Location = New System.Drawing.Point(200, 248)
        Me.L_StZyk11.Name = "L_StZyk11"
        Me.L_StZyk11.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk11.Text = ""
        Me.L_StZyk11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp11
        '
        Me.L_Sp11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp11.Location = New System.Drawing.Point(228, 248)
        Me.L_Sp11.Name = "L_Sp11"
        Me.L_Sp11.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp11.Text = "-.---"
        Me.L_Sp11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr11
        '
        Me.L_Pr11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr11.Location = New System.Drawing.Point(284, 248)
        Me.L_Pr11.Name = "L_Pr11"
        Me.L_Pr11.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr11.Text = "-.--"
        Me.L_Pr11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo11
        '
        Me.L_Vo11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo11.Location = New System.Drawing.Point(338, 248)
        Me.L_Vo11.Name = "L_Vo11"
        Me.L_Vo11.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo11.Text = "-.--"
        Me.L_Vo11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER11
        '
        Me.L_ER11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER11.Location = New System.Drawing.Point(392, 248)
        Me.L_ER11.Name = "L_ER11"
        Me.L_ER11.Size = New System.Drawing.Size(30, 20)
        Me.L_ER11.Text = ""
        Me.L_ER11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark11
        '
        Me.CB_Mark11.Location = New System.Drawing.Point(426, 248)
        Me.CB_Mark11.Name = "CB_Mark11"
        Me.CB_Mark11.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark11.TabIndex = 22
        Me.CB_Mark11.UseVisualStyleBackColor = False
        '
        'L_HeaNr12
        '
        Me.L_HeaNr12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_HeaNr12.Location = New System.Drawing.Point(6, 271)
        Me.L_HeaNr12.Name = "L_HeaNr12"
        Me.L_HeaNr12.Size = New System.Drawing.Size(26, 20)
        Me.L_HeaNr12.Text = "12"
        Me.L_HeaNr12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Start12
        '
        Me.L_Start12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Start12.Location = New System.Drawing.Point(36, 271)
        Me.L_Start12.Name = "L_Start12"
        Me.L_Start12.Size = New System.Drawing.Size(20, 20)
        Me.L_Start12.Text = ""
        Me.L_Start12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OL12
        '
        Me.L_OL12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OL12.Location = New System.Drawing.Point(60, 271)
        Me.L_OL12.Name = "L_OL12"
        Me.L_OL12.Size = New System.Drawing.Size(20, 20)
        Me.L_OL12.Text = "L"
        Me.L_OL12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OM12
        '
        Me.L_OM12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OM12.Location = New System.Drawing.Point(82, 271)
        Me.L_OM12.Name = "L_OM12"
        Me.L_OM12.Size = New System.Drawing.Size(20, 20)
        Me.L_OM12.Text = "P"
        Me.L_OM12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_OR12
        '
        Me.L_OR12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_OR12.Location = New System.Drawing.Point(104, 271)
        Me.L_OR12.Name = "L_OR12"
        Me.L_OR12.Size = New System.Drawing.Size(20, 20)
        Me.L_OR12.Text = "C"
        Me.L_OR12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UL12
        '
        Me.L_UL12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UL12.Location = New System.Drawing.Point(130, 271)
        Me.L_UL12.Name = "L_UL12"
        Me.L_UL12.Size = New System.Drawing.Size(20, 20)
        Me.L_UL12.Text = "B"
        Me.L_UL12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UM12
        '
        Me.L_UM12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UM12.Location = New System.Drawing.Point(152, 271)
        Me.L_UM12.Name = "L_UM12"
        Me.L_UM12.Size = New System.Drawing.Size(20, 20)
        Me.L_UM12.Text = "M"
        Me.L_UM12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_UR12
        '
        Me.L_UR12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_UR12.Location = New System.Drawing.Point(174, 271)
        Me.L_UR12.Name = "L_UR12"
        Me.L_UR12.Size = New System.Drawing.Size(20, 20)
        Me.L_UR12.Text = "U"
        Me.L_UR12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_StZyk12
        '
        Me.L_StZyk12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_StZyk12.Location = New System.Drawing.Point(200, 271)
        Me.L_StZyk12.Name = "L_StZyk12"
        Me.L_StZyk12.Size = New System.Drawing.Size(24, 20)
        Me.L_StZyk12.Text = ""
        Me.L_StZyk12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Sp12
        '
        Me.L_Sp12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Sp12.Location = New System.Drawing.Point(228, 271)
        Me.L_Sp12.Name = "L_Sp12"
        Me.L_Sp12.Size = New System.Drawing.Size(52, 20)
        Me.L_Sp12.Text = "-.---"
        Me.L_Sp12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Pr12
        '
        Me.L_Pr12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Pr12.Location = New System.Drawing.Point(284, 271)
        Me.L_Pr12.Name = "L_Pr12"
        Me.L_Pr12.Size = New System.Drawing.Size(50, 20)
        Me.L_Pr12.Text = "-.--"
        Me.L_Pr12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Vo12
        '
        Me.L_Vo12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_Vo12.Location = New System.Drawing.Point(338, 271)
        Me.L_Vo12.Name = "L_Vo12"
        Me.L_Vo12.Size = New System.Drawing.Size(50, 20)
        Me.L_Vo12.Text = "-.--"
        Me.L_Vo12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ER12
        '
        Me.L_ER12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ER12.Location = New System.Drawing.Point(392, 271)
        Me.L_ER12.Name = "L_ER12"
        Me.L_ER12.Size = New System.Drawing.Size(30, 20)
        Me.L_ER12.Text = ""
        Me.L_ER12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_Mark12
        '
        Me.CB_Mark12.Location = New System.Drawing.Point(426, 271)
        Me.CB_Mark12.Name = "CB_Mark12"
        Me.CB_Mark12.Size = New System.Drawing.Size(18, 20)
        Me.CB_Mark12.TabIndex = 24
        Me.CB_Mark12.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.Location = New System.Drawing.Point(566, 492)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 16)
        Me.Label13.Text = "Pressure [kPa]"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.Location = New System.Drawing.Point(656, 492)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 16)
        Me.Label14.Text = "Volume [liter]"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label39.Location = New System.Drawing.Point(456, 510)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(108, 16)
        Me.Label39.Text = "Average"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_RPave
        '
        Me.L_RPave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_RPave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_RPave.Location = New System.Drawing.Point(566, 510)
        Me.L_RPave.Name = "L_RPave"
        Me.L_RPave.Size = New System.Drawing.Size(85, 16)
        Me.L_RPave.Text = "------"
        Me.L_RPave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_RVave
        '
        Me.L_RVave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_RVave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_RVave.Location = New System.Drawing.Point(656, 510)
        Me.L_RVave.Name = "L_RVave"
        Me.L_RVave.Size = New System.Drawing.Size(85, 16)
        Me.L_RVave.Text = "------"
        Me.L_RVave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label40.Location = New System.Drawing.Point(456, 527)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(108, 16)
        Me.Label40.Text = "Std. deviation"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_RPstd
        '
        Me.L_RPstd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_RPstd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_RPstd.Location = New System.Drawing.Point(566, 527)
        Me.L_RPstd.Name = "L_RPstd"
        Me.L_RPstd.Size = New System.Drawing.Size(85, 16)
        Me.L_RPstd.Text = "------"
        Me.L_RPstd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_RVstd
        '
        Me.L_RVstd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_RVstd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_RVstd.Location = New System.Drawing.Point(656, 527)
        Me.L_RVstd.Name = "L_RVstd"
        Me.L_RVstd.Size = New System.Drawing.Size(85, 16)
        Me.L_RVstd.Text = "------"
        Me.L_RVstd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label41.Location = New System.Drawing.Point(456, 544)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(108, 16)
        Me.Label41.Text = "Minimum"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_RPmin
        '
        Me.L_RPmin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_RPmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_RPmin.Location = New System.Drawing.Point(566, 544)
        Me.L_RPmin.Name = "L_RPmin"
        Me.L_RPmin.Size = New System.Drawing.Size(85, 16)
        Me.L_RPmin.Text = "------"
        Me.L_RPmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_RVmin
        '
        Me.L_RVmin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_RVmin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_RVmin.Location = New System.Drawing.Point(656, 544)
        Me.L_RVmin.Name = "L_RVmin"
        Me.L_RVmin.Size = New System.Drawing.Size(85, 16)
        Me.L_RVmin.Text = "------"
        Me.L_RVmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label42.Location = New System.Drawing.Point(456, 561)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(108, 16)
        Me.Label42.Text = "Median"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_RPmed
        '
        Me.L_RPmed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_RPmed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_RPmed.Location = New System.Drawing.Point(566, 561)
        Me.L_RPmed.Name = "L_RPmed"
        Me.L_RPmed.Size = New System.Drawing.Size(85, 16)
        Me.L_RPmed.Text = "------"
        Me.L_RPmed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_RVmed
        '
        Me.L_RVmed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_RVmed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_RVmed.Location = New System.Drawing.Point(656, 561)
        Me.L_RVmed.Name = "L_RVmed"
        Me.L_RVmed.Size = New System.Drawing.Size(85, 16)
        Me.L_RVmed.Text = "------"
        Me.L_RVmed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label43.Location = New System.Drawing.Point(456, 578)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(108, 16)
        Me.Label43.Text = "Maximum"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_RPmax
        '
        Me.L_RPmax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_RPmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_RPmax.Location = New System.Drawing.Point(566, 578)
        Me.L_RPmax.Name = "L_RPmax"
        Me.L_RPmax.Size = New System.Drawing.Size(85, 16)
        Me.L_RPmax.Text = "------"
        Me.L_RPmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_RVmax
        '
        Me.L_RVmax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_RVmax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_RVmax.Location = New System.Drawing.Point(656, 578)
        Me.L_RVmax.Name = "L_RVmax"
        Me.L_RVmax.Size = New System.Drawing.Size(85, 16)
        Me.L_RVmax.Text = "------"
        Me.L_RVmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_refresh
        '
        Me.L_refresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_refresh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_refresh.Visible = False
        Me.L_refresh.Location = New System.Drawing.Point(566, 544)
        Me.L_refresh.Name = "L_refresh"
        Me.L_refresh.Size = New System.Drawing.Size(175, 50)
        Me.L_refresh.Text = "refreshing statistics ..."
        Me.L_refresh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_HistPress
        '
        Me.L_HistPress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_HistPress.BackColor = System.Drawing.Color.Black
        Me.L_HistPress.Location = New System.Drawing.Point(567, 600)
        Me.L_HistPress.Name = "L_HistPress"
        Me.L_HistPress.Size = New System.Drawing.Size(82, 61)
        Me.L_HistPress.Text = ""
        Me.L_HistPress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_HistVolum
        '
        Me.L_HistVolum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_HistVolum.BackColor = System.Drawing.Color.Black
        Me.L_HistVolum.Location = New System.Drawing.Point(657, 600)
        Me.L_HistVolum.Name = "L_HistVolum"
        Me.L_HistVolum.Size = New System.Drawing.Size(82, 61)
        Me.L_HistVolum.Text = ""
        Me.L_HistVolum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label68.Location = New System.Drawing.Point(760, 492)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(150, 16)
        Me.Label68.Text = "Sample size"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_ProbeNeeded
        '
        Me.L_ProbeNeeded.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_ProbeNeeded.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ProbeNeeded.Location = New System.Drawing.Point(912, 492)
        Me.L_ProbeNeeded.Name = "L_ProbeNeeded"
        Me.L_ProbeNeeded.Size = New System.Drawing.Size(60, 16)
        Me.L_ProbeNeeded.Text = "-"
        Me.L_ProbeNeeded.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label69.Location = New System.Drawing.Point(760, 510)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(150, 16)
        Me.Label69.Text = "Valid tests needed"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_ValidTestNeeded
        '
        Me.L_ValidTestNeeded.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_ValidTestNeeded.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ValidTestNeeded.Location = New System.Drawing.Point(912, 510)
        Me.L_ValidTestNeeded.Name = "L_ValidTestNeeded"
        Me.L_ValidTestNeeded.Size = New System.Drawing.Size(60, 16)
        Me.L_ValidTestNeeded.Text = "-"
        Me.L_ValidTestNeeded.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label70.Location = New System.Drawing.Point(760, 528)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(150, 16)
        Me.Label70.Text = "Valid tests done"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_ValidTestsDone
        '
        Me.L_ValidTestsDone.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_ValidTestsDone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_ValidTestsDone.Location = New System.Drawing.Point(912, 528)
        Me.L_ValidTestsDone.Name = "L_ValidTestsDone"
        Me.L_ValidTestsDone.Size = New System.Drawing.Size(60, 16)
        Me.L_ValidTestsDone.Text = "-"
        Me.L_ValidTestsDone.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label71.Location = New System.Drawing.Point(760, 546)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(150, 16)
        Me.Label71.Text = "Fails pressure"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_FailPre
        '
        Me.L_FailPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_FailPre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_FailPre.Location = New System.Drawing.Point(912, 546)
        Me.L_FailPre.Name = "L_FailPre"
        Me.L_FailPre.Size = New System.Drawing.Size(60, 16)
        Me.L_FailPre.Text = "-"
        Me.L_FailPre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label72.Location = New System.Drawing.Point(760, 564)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(150, 16)
        Me.Label72.Text = "Fails volume"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_FailVol
        '
        Me.L_FailVol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_FailVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_FailVol.Location = New System.Drawing.Point(912, 564)
        Me.L_FailVol.Name = "L_FailVol"
        Me.L_FailVol.Size = New System.Drawing.Size(60, 16)
        Me.L_FailVol.Text = "-"
        Me.L_FailVol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label73.Location = New System.Drawing.Point(760, 582)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(150, 16)
        Me.Label73.Text = "Fails pinhole"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_FailPinHole
        '
        Me.L_FailPinHole.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_FailPinHole.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_FailPinHole.Location = New System.Drawing.Point(912, 582)
        Me.L_FailPinHole.Name = "L_FailPinHole"
        Me.L_FailPinHole.Size = New System.Drawing.Size(60, 16)
        Me.L_FailPinHole.Text = "-"
        Me.L_FailPinHole.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label74.Location = New System.Drawing.Point(760, 600)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(150, 16)
        Me.Label74.Text = "Fails total"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_FailTotal
        '
        Me.L_FailTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_FailTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_FailTotal.Location = New System.Drawing.Point(912, 600)
        Me.L_FailTotal.Name = "L_FailTotal"
        Me.L_FailTotal.Size = New System.Drawing.Size(60, 16)
        Me.L_FailTotal.Text = "-"
        Me.L_FailTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label75.Location = New System.Drawing.Point(760, 618)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(150, 16)
        Me.Label75.Text = "Minimum pressure [kPa]"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_MinPre
        '
        Me.L_MinPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_MinPre.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_MinPre.Location = New System.Drawing.Point(912, 618)
        Me.L_MinPre.Name = "L_MinPre"
        Me.L_MinPre.Size = New System.Drawing.Size(60, 16)
        Me.L_MinPre.Text = "-"
        Me.L_MinPre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label76.Location = New System.Drawing.Point(760, 636)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(150, 16)
        Me.Label76.Text = "Minimum volume [liter]"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_MinVol
        '
        Me.L_MinVol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_MinVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_MinVol.Location = New System.Drawing.Point(912, 636)
        Me.L_MinVol.Name = "L_MinVol"
        Me.L_MinVol.Size = New System.Drawing.Size(60, 16)
        Me.L_MinVol.Text = "-"
        Me.L_MinVol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_PassReject
        '
        Me.L_PassReject.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_PassReject.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_PassReject.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.L_PassReject.Location = New System.Drawing.Point(456, 420)
        Me.L_PassReject.Name = "L_PassReject"
        Me.L_PassReject.Size = New System.Drawing.Size(160, 36)
        Me.L_PassReject.Text = "-"
        Me.L_PassReject.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_NameOfStandard
        '
        Me.L_NameOfStandard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_NameOfStandard.Location = New System.Drawing.Point(622, 420)
        Me.L_NameOfStandard.Name = "L_NameOfStandard"
        Me.L_NameOfStandard.Size = New System.Drawing.Size(366, 16)
        Me.L_NameOfStandard.Text = "-"
        Me.L_NameOfStandard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LotSize
        '
        Me.L_LotSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_LotSize.Location = New System.Drawing.Point(622, 438)
        Me.L_LotSize.Name = "L_LotSize"
        Me.L_LotSize.Size = New System.Drawing.Size(366, 16)
        Me.L_LotSize.Text = "-"
        Me.L_LotSize.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_QR
        '
        Me.L_QR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_QR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.L_QR.Location = New System.Drawing.Point(888, 460)
        Me.L_QR.Name = "L_QR"
        Me.L_QR.Size = New System.Drawing.Size(100, 26)
        Me.L_QR.Text = "QR Code"
        Me.L_QR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Status
        '
        Me.L_Status.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L_Status.Location = New System.Drawing.Point(456, 668)
        Me.L_Status.Name = "L_Status"
        Me.L_Status.Size = New System.Drawing.Size(532, 16)
        Me.L_Status.Text = ""
        Me.L_Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.C1SuperTooltip1.SetToolTip(Me.L_NameOfStandard, "Standard")
        Me.C1SuperTooltip1.SetToolTip(Me.L_LotSize, "Lot size")
        '
        'F_TE
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1000, 690)
        Me.Controls.Add(Me.C1BarCode1)
        Me.Controls.Add(Me.L_refresh)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.L_RPave)
        Me.Controls.Add(Me.L_RVave)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.L_RPstd)
        Me.Controls.Add(Me.L_RVstd)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.L_RPmin)
        Me.Controls.Add(Me.L_RVmin)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.L_RPmed)
        Me.Controls.Add(Me.L_RVmed)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.L_RPmax)
        Me.Controls.Add(Me.L_RVmax)
        Me.Controls.Add(Me.L_HistPress)
        Me.Controls.Add(Me.L_HistVolum)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.L_ProbeNeeded)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.L_ValidTestNeeded)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.L_ValidTestsDone)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.L_FailPre)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.L_FailVol)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.L_FailPinHole)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.L_FailTotal)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.L_MinPre)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.L_MinVol)
        Me.Controls.Add(Me.L_PassReject)
        Me.Controls.Add(Me.L_NameOfStandard)
        Me.Controls.Add(Me.L_LotSize)
        Me.Controls.Add(Me.L_QR)
        Me.Controls.Add(Me.L_Status)
        Me.Controls.Add(Me.CB_SM)
        Me.Controls.Add(Me.B_Break)
        Me.Controls.Add(Me.C1Chart1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "F_TE"
        Me.Text = "Burst-Test"
        Me.GB_CurrentMeasurings.ResumeLayout(False)
        Me.GB_TableOfResults.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
