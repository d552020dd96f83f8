Partial Class F_
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewPrintExportHistogramToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewPrintExportSingleResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewPrintExportHistogramSingleResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportResultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XxxxxTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditTestDescriptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XXXXXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglishToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortugueseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EspanolToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValidationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewPrintValidationCalibrationSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintValidationcalibrationsheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowStandardManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COMPortCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InputMonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoardCheckAllSmallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ADBoardChannelCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADBoardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutCompanyHeadersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessageStickerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MeasuringsSecondToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SimmulateADConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlayRecordedFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnvironmentsInfosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhatsNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemMS = New System.Windows.Forms.ToolStripMenuItem()
        Me.INITestToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalibrationCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TzFcaPressureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BMCADKarteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoltageRibbonDauerhaftEinblendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunicationTraceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmpfangspufferRX2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LenghtStatisticToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BoardCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StringTestsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZahlInStringToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValueAusStringToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubsstringToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TraceWindowVisibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TVisibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TraceTestToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExplorerAmInstallationsortÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZielEinesLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoggingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendeXBytesYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FehlerBewusstErzeugenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BenchmarkTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CultureInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormatCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerschlüsselungTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DESTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EncryptDecryptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecryptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitVbcrlfTestToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DateiLesenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArrayDimensionenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrdertestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AResArrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProzessorAuslastungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Zahl2StringToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.SS9 = New System.Windows.Forms.Label()
        Me.SS8 = New System.Windows.Forms.Label()
        Me.SS7 = New System.Windows.Forms.Label()
        Me.SS6 = New System.Windows.Forms.Label()
        Me.SS5 = New System.Windows.Forms.Label()
        Me.SS4 = New System.Windows.Forms.Label()
        Me.SS3 = New System.Windows.Forms.Label()
        Me.SS2 = New System.Windows.Forms.Label()
        Me.SS1 = New System.Windows.Forms.Label()
        Me.SS0 = New System.Windows.Forms.Label()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.C1StatusBar1 = New C1.Win.C1Ribbon.C1StatusBar()
        Me.RL_Msg = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RL_Record = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RL_MS = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RL_ProgTime = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RL_TraceInpDev = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonLabel1 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RL_InpDev = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonLabel31 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonLabel32 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RL_MSpZ = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RL_MpS = New C1.Win.C1Ribbon.RibbonLabel()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.L_16 = New System.Windows.Forms.Label()
        Me.L_15 = New System.Windows.Forms.Label()
        Me.L_14 = New System.Windows.Forms.Label()
        Me.L_13 = New System.Windows.Forms.Label()
        Me.L_12 = New System.Windows.Forms.Label()
        Me.L_11 = New System.Windows.Forms.Label()
        Me.L_10 = New System.Windows.Forms.Label()
        Me.L_09 = New System.Windows.Forms.Label()
        Me.L_08 = New System.Windows.Forms.Label()
        Me.L_07 = New System.Windows.Forms.Label()
        Me.L_06 = New System.Windows.Forms.Label()
        Me.L_05 = New System.Windows.Forms.Label()
        Me.L_04 = New System.Windows.Forms.Label()
        Me.L_03 = New System.Windows.Forms.Label()
        Me.L_02 = New System.Windows.Forms.Label()
        Me.L_01 = New System.Windows.Forms.Label()
        Me.ExpressionEditorCollection1 = New C1.Win.ExpressionEditor.ExpressionEditorCollection()
        Me.ExpressionEditorCollection2 = New C1.Win.ExpressionEditor.ExpressionEditorCollection()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.C1StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.XxxxxTestToolStripMenuItem, Me.ViewToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.WindowsToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ToolStripMenuItemMS})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewTestToolStripMenuItem, Me.CloseTestToolStripMenuItem, Me.ToolStripSeparator1, Me.ViewPrintExportHistogramToolStripMenuItem1, Me.ViewPrintExportSingleResultsToolStripMenuItem, Me.ViewPrintExportHistogramSingleResultsToolStripMenuItem, Me.ExportResultsToolStripMenuItem, Me.ToolStripSeparator2, Me.PrintToolStripMenuItem1, Me.PrintToolStripMenuItem2, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewTestToolStripMenuItem
        '
        Me.NewTestToolStripMenuItem.Name = "NewTestToolStripMenuItem"
        Me.NewTestToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.NewTestToolStripMenuItem.Text = "Create NEW or select OLD Test"
        '
        'CloseTestToolStripMenuItem
        '
        Me.CloseTestToolStripMenuItem.Enabled = False
        Me.CloseTestToolStripMenuItem.Name = "CloseTestToolStripMenuItem"
        Me.CloseTestToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.CloseTestToolStripMenuItem.Text = "Close Test"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(299, 6)
        '
        'ViewPrintExportHistogramToolStripMenuItem1
        '
        Me.ViewPrintExportHistogramToolStripMenuItem1.Name = "ViewPrintExportHistogramToolStripMenuItem1"
        Me.ViewPrintExportHistogramToolStripMenuItem1.Size = New System.Drawing.Size(302, 22)
        Me.ViewPrintExportHistogramToolStripMenuItem1.Text = "View-Print-Export Histogram"
        '
        'ViewPrintExportSingleResultsToolStripMenuItem
        '
        Me.ViewPrintExportSingleResultsToolStripMenuItem.Name = "ViewPrintExportSingleResultsToolStripMenuItem"
        Me.ViewPrintExportSingleResultsToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.ViewPrintExportSingleResultsToolStripMenuItem.Text = "View-Print-Export Single Results"
        '
        'ViewPrintExportHistogramSingleResultsToolStripMenuItem
        '
        Me.ViewPrintExportHistogramSingleResultsToolStripMenuItem.Name = "ViewPrintExportHistogramSingleResultsToolStripMenuItem"
        Me.ViewPrintExportHistogramSingleResultsToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.ViewPrintExportHistogramSingleResultsToolStripMenuItem.Text = "View-Print-Export Histogram Single Results"
        '
        'ExportResultsToolStripMenuItem
        '
        Me.ExportResultsToolStripMenuItem.Name = "ExportResultsToolStripMenuItem"
        Me.ExportResultsToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.ExportResultsToolStripMenuItem.Text = "Export Results"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(299, 6)
        '
        'PrintToolStripMenuItem1
        '
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.Size = New System.Drawing.Size(302, 22)
        Me.PrintToolStripMenuItem1.Text = "View-Print Single Results   (old)"
        '
        'PrintToolStripMenuItem2
        '
        Me.PrintToolStripMenuItem2.Name = "PrintToolStripMenuItem2"
        Me.PrintToolStripMenuItem2.Size = New System.Drawing.Size(302, 22)
        Me.PrintToolStripMenuItem2.Text = "View-Print Histogram   (old)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(299, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(302, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'XxxxxTestToolStripMenuItem
        '
        Me.XxxxxTestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditTestDescriptionToolStripMenuItem, Me.XXXXXToolStripMenuItem})
        Me.XxxxxTestToolStripMenuItem.Enabled = False
        Me.XxxxxTestToolStripMenuItem.Name = "XxxxxTestToolStripMenuItem"
        Me.XxxxxTestToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.XxxxxTestToolStripMenuItem.Text = "Xxxxx-Test"
        '
        'EditTestDescriptionToolStripMenuItem
        '
        Me.EditTestDescriptionToolStripMenuItem.Name = "EditTestDescriptionToolStripMenuItem"
        Me.EditTestDescriptionToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EditTestDescriptionToolStripMenuItem.Text = "Edit Test Description"
        '
        'XXXXXToolStripMenuItem
        '
        Me.XXXXXToolStripMenuItem.Name = "XXXXXToolStripMenuItem"
        Me.XXXXXToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.XXXXXToolStripMenuItem.Text = "XXXXX-TEST"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EnglishToolStripMenuItem, Me.EnglishToolStripMenuItem1, Me.PortugueseToolStripMenuItem, Me.EspanolToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'EnglishToolStripMenuItem
        '
        Me.EnglishToolStripMenuItem.Enabled = False
        Me.EnglishToolStripMenuItem.Name = "EnglishToolStripMenuItem"
        Me.EnglishToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.EnglishToolStripMenuItem.Text = "German"
        '
        'EnglishToolStripMenuItem1
        '
        Me.EnglishToolStripMenuItem1.Name = "EnglishToolStripMenuItem1"
        Me.EnglishToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.EnglishToolStripMenuItem1.Text = "English"
        '
        'PortugueseToolStripMenuItem
        '
        Me.PortugueseToolStripMenuItem.Enabled = False
        Me.PortugueseToolStripMenuItem.Name = "PortugueseToolStripMenuItem"
        Me.PortugueseToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.PortugueseToolStripMenuItem.Text = "Portuguese"
        '
        'EspanolToolStripMenuItem
        '
        Me.EspanolToolStripMenuItem.Enabled = False
        Me.EspanolToolStripMenuItem.Name = "EspanolToolStripMenuItem"
        Me.EspanolToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.EspanolToolStripMenuItem.Text = "Espanol"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.ValidationToolStripMenuItem, Me.ViewPrintValidationCalibrationSheetToolStripMenuItem, Me.PrintValidationcalibrationsheetToolStripMenuItem, Me.LoginManagerToolStripMenuItem, Me.ShowStandardManagerToolStripMenuItem, Me.COMPortCheckToolStripMenuItem, Me.InputMonitorToolStripMenuItem, Me.BoardCheckAllSmallToolStripMenuItem, Me.ToolStripSeparator5, Me.ADBoardChannelCheckToolStripMenuItem, Me.ADBoardToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'ValidationToolStripMenuItem
        '
        Me.ValidationToolStripMenuItem.Name = "ValidationToolStripMenuItem"
        Me.ValidationToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.ValidationToolStripMenuItem.Text = "Calibration and Validation"
        '
        'ViewPrintValidationCalibrationSheetToolStripMenuItem
        '
        Me.ViewPrintValidationCalibrationSheetToolStripMenuItem.Name = "ViewPrintValidationCalibrationSheetToolStripMenuItem"
        Me.ViewPrintValidationCalibrationSheetToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.ViewPrintValidationCalibrationSheetToolStripMenuItem.Text = "View-Print Validation-Calibration Sheet"
        '
        'PrintValidationcalibrationsheetToolStripMenuItem
        '
        Me.PrintValidationcalibrationsheetToolStripMenuItem.Name = "PrintValidationcalibrationsheetToolStripMenuItem"
        Me.PrintValidationcalibrationsheetToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.PrintValidationcalibrationsheetToolStripMenuItem.Text = "View-Print Validation-Calibration Sheet (old)"
        Me.PrintValidationcalibrationsheetToolStripMenuItem.Visible = False
        '
        'LoginManagerToolStripMenuItem
        '
        Me.LoginManagerToolStripMenuItem.Name = "LoginManagerToolStripMenuItem"
        Me.LoginManagerToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.LoginManagerToolStripMenuItem.Text = "Login Manager"
        '
        'ShowStandardManagerToolStripMenuItem
        '
        Me.ShowStandardManagerToolStripMenuItem.Name = "ShowStandardManagerToolStripMenuItem"
        Me.ShowStandardManagerToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.ShowStandardManagerToolStripMenuItem.Text = "Show Standard-Manager"
        '
        'COMPortCheckToolStripMenuItem
        '
        Me.COMPortCheckToolStripMenuItem.Name = "COMPortCheckToolStripMenuItem"
        Me.COMPortCheckToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.COMPortCheckToolStripMenuItem.Text = "COM-Port Check"
        '
        'InputMonitorToolStripMenuItem
        '
        Me.InputMonitorToolStripMenuItem.Name = "InputMonitorToolStripMenuItem"
        Me.InputMonitorToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.InputMonitorToolStripMenuItem.Text = "Input Monitor"
        '
        'BoardCheckAllSmallToolStripMenuItem
        '
        Me.BoardCheckAllSmallToolStripMenuItem.Name = "BoardCheckAllSmallToolStripMenuItem"
        Me.BoardCheckAllSmallToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.BoardCheckAllSmallToolStripMenuItem.Text = "Board-Check and Set-Adress all   (only BT3)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(371, 6)
        '
        'ADBoardChannelCheckToolStripMenuItem
        '
        Me.ADBoardChannelCheckToolStripMenuItem.Name = "ADBoardChannelCheckToolStripMenuItem"
        Me.ADBoardChannelCheckToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.ADBoardChannelCheckToolStripMenuItem.Text = "AD-Board Channel Check"
        '
        'ADBoardToolStripMenuItem
        '
        Me.ADBoardToolStripMenuItem.Name = "ADBoardToolStripMenuItem"
        Me.ADBoardToolStripMenuItem.Size = New System.Drawing.Size(374, 22)
        Me.ADBoardToolStripMenuItem.Text = "AD-Board Uninterrupted Reading Test   (only for old XXX)"
        '
        'WindowsToolStripMenuItem
        '
        Me.WindowsToolStripMenuItem.Name = "WindowsToolStripMenuItem"
        Me.WindowsToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.WindowsToolStripMenuItem.Text = "Windows"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.AboutCompanyHeadersToolStripMenuItem, Me.MessageStickerToolStripMenuItem, Me.MeasuringsSecondToolStripMenuItem, Me.SimmulateADConverterToolStripMenuItem, Me.PlayRecordedFileToolStripMenuItem, Me.EnvironmentsInfosToolStripMenuItem, Me.WhatsNewToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'AboutCompanyHeadersToolStripMenuItem
        '
        Me.AboutCompanyHeadersToolStripMenuItem.Name = "AboutCompanyHeadersToolStripMenuItem"
        Me.AboutCompanyHeadersToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.AboutCompanyHeadersToolStripMenuItem.Text = "About company headers"
        '
        'MessageStickerToolStripMenuItem
        '
        Me.MessageStickerToolStripMenuItem.Name = "MessageStickerToolStripMenuItem"
        Me.MessageStickerToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.MessageStickerToolStripMenuItem.Text = "Message Sticker"
        '
        'MeasuringsSecondToolStripMenuItem
        '
        Me.MeasuringsSecondToolStripMenuItem.Name = "MeasuringsSecondToolStripMenuItem"
        Me.MeasuringsSecondToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.MeasuringsSecondToolStripMenuItem.Text = "Trace Speed"
        '
        'SimmulateADConverterToolStripMenuItem
        '
        Me.SimmulateADConverterToolStripMenuItem.Name = "SimmulateADConverterToolStripMenuItem"
        Me.SimmulateADConverterToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.SimmulateADConverterToolStripMenuItem.Text = "Simmulate AD-Converter"
        Me.SimmulateADConverterToolStripMenuItem.Visible = False
        '
        'PlayRecordedFileToolStripMenuItem
        '
        Me.PlayRecordedFileToolStripMenuItem.Name = "PlayRecordedFileToolStripMenuItem"
        Me.PlayRecordedFileToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.PlayRecordedFileToolStripMenuItem.Text = "Play Recorded File"
        Me.PlayRecordedFileToolStripMenuItem.Visible = False
        '
        'EnvironmentsInfosToolStripMenuItem
        '
        Me.EnvironmentsInfosToolStripMenuItem.Name = "EnvironmentsInfosToolStripMenuItem"
        Me.EnvironmentsInfosToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.EnvironmentsInfosToolStripMenuItem.Text = "Environments Infos"
        '
        'WhatsNewToolStripMenuItem
        '
        Me.WhatsNewToolStripMenuItem.Name = "WhatsNewToolStripMenuItem"
        Me.WhatsNewToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.WhatsNewToolStripMenuItem.Text = "What's new"
        '
        'ToolStripMenuItemMS
        '
        Me.ToolStripMenuItemMS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.INITestToolStripMenuItem3, Me.CalibrationCheckToolStripMenuItem, Me.BMCADKarteToolStripMenuItem, Me.CommunicationTraceToolStripMenuItem, Me.StringTestsToolStripMenuItem, Me.TraceWindowVisibleToolStripMenuItem, Me.ExplorerAmInstallationsortÖffnenToolStripMenuItem, Me.LoggingToolStripMenuItem, Me.SendeXBytesYToolStripMenuItem, Me.FehlerBewusstErzeugenToolStripMenuItem, Me.BenchmarkTestToolStripMenuItem, Me.CultureInfoToolStripMenuItem, Me.FormatCheckToolStripMenuItem, Me.PrintTestToolStripMenuItem, Me.VerschlüsselungTestToolStripMenuItem, Me.DESTestToolStripMenuItem, Me.DateiLesenToolStripMenuItem, Me.ArrayDimensionenToolStripMenuItem, Me.OrdertestToolStripMenuItem, Me.AResArrayToolStripMenuItem, Me.ProzessorAuslastungToolStripMenuItem, Me.Zahl2StringToolStripMenuItem})
        Me.ToolStripMenuItemMS.Enabled = False
        Me.ToolStripMenuItemMS.Name = "ToolStripMenuItemMS"
        Me.ToolStripMenuItemMS.Size = New System.Drawing.Size(12, 20)
        '
        'INITestToolStripMenuItem3
        '
        Me.INITestToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ShowToolStripMenuItem})
        Me.INITestToolStripMenuItem3.Name = "INITestToolStripMenuItem3"
        Me.INITestToolStripMenuItem3.Size = New System.Drawing.Size(256, 22)
        Me.INITestToolStripMenuItem3.Text = "INI-Test"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.LoadToolStripMenuItem.Text = "Load"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ShowToolStripMenuItem.Text = "Show"
        '
        'CalibrationCheckToolStripMenuItem
        '
        Me.CalibrationCheckToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TzFcaPressureToolStripMenuItem})
        Me.CalibrationCheckToolStripMenuItem.Name = "CalibrationCheckToolStripMenuItem"
        Me.CalibrationCheckToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.CalibrationCheckToolStripMenuItem.Text = "Calibration-Check"
        '
        'TzFcaPressureToolStripMenuItem
        '
        Me.TzFcaPressureToolStripMenuItem.Name = "TzFcaPressureToolStripMenuItem"
        Me.TzFcaPressureToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.TzFcaPressureToolStripMenuItem.Text = "T.Z(F_.CalPressure)"
        '
        'BMCADKarteToolStripMenuItem
        '
        Me.BMCADKarteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VoltageRibbonDauerhaftEinblendenToolStripMenuItem})
        Me.BMCADKarteToolStripMenuItem.Name = "BMCADKarteToolStripMenuItem"
        Me.BMCADKarteToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.BMCADKarteToolStripMenuItem.Text = "BMC AD-Karte"
        '
        'VoltageRibbonDauerhaftEinblendenToolStripMenuItem
        '
        Me.VoltageRibbonDauerhaftEinblendenToolStripMenuItem.Name = "VoltageRibbonDauerhaftEinblendenToolStripMenuItem"
        Me.VoltageRibbonDauerhaftEinblendenToolStripMenuItem.Size = New System.Drawing.Size(270, 22)
        Me.VoltageRibbonDauerhaftEinblendenToolStripMenuItem.Text = "Voltage Ribbon dauerhaft einblenden"
        '
        'CommunicationTraceToolStripMenuItem
        '
        Me.CommunicationTraceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmpfangspufferRX2ToolStripMenuItem, Me.LenghtStatisticToolStripMenuItem, Me.BoardCheckToolStripMenuItem})
        Me.CommunicationTraceToolStripMenuItem.Name = "CommunicationTraceToolStripMenuItem"
        Me.CommunicationTraceToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.CommunicationTraceToolStripMenuItem.Text = "Communication Trace"
        '
        'EmpfangspufferRX2ToolStripMenuItem
        '
        Me.EmpfangspufferRX2ToolStripMenuItem.Name = "EmpfangspufferRX2ToolStripMenuItem"
        Me.EmpfangspufferRX2ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.EmpfangspufferRX2ToolStripMenuItem.Text = "Empfangspuffer RX2"
        '
        'LenghtStatisticToolStripMenuItem
        '
        Me.LenghtStatisticToolStripMenuItem.Name = "LenghtStatisticToolStripMenuItem"
        Me.LenghtStatisticToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.LenghtStatisticToolStripMenuItem.Text = "Lenght Statistic"
        '
        'BoardCheckToolStripMenuItem
        '
        Me.BoardCheckToolStripMenuItem.Name = "BoardCheckToolStripMenuItem"
        Me.BoardCheckToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.BoardCheckToolStripMenuItem.Text = "Board Check"
        '
        'StringTestsToolStripMenuItem
        '
        Me.StringTestsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZahlInStringToolStripMenuItem, Me.ValueAusStringToolStripMenuItem, Me.SubsstringToolStripMenuItem})
        Me.StringTestsToolStripMenuItem.Name = "StringTestsToolStripMenuItem"
        Me.StringTestsToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.StringTestsToolStripMenuItem.Text = "String Tests"
        '
        'ZahlInStringToolStripMenuItem
        '
        Me.ZahlInStringToolStripMenuItem.Name = "ZahlInStringToolStripMenuItem"
        Me.ZahlInStringToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ZahlInStringToolStripMenuItem.Text = "Zahl in String"
        '
        'ValueAusStringToolStripMenuItem
        '
        Me.ValueAusStringToolStripMenuItem.Name = "ValueAusStringToolStripMenuItem"
        Me.ValueAusStringToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.ValueAusStringToolStripMenuItem.Text = "Value aus String"
        '
        'SubsstringToolStripMenuItem
        '
        Me.SubsstringToolStripMenuItem.Name = "SubsstringToolStripMenuItem"
        Me.SubsstringToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.SubsstringToolStripMenuItem.Text = "String Beschneidung"
        '
        'TraceWindowVisibleToolStripMenuItem
        '
        Me.TraceWindowVisibleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TVisibleToolStripMenuItem, Me.TraceTestToolStripMenuItem1})
        Me.TraceWindowVisibleToolStripMenuItem.Name = "TraceWindowVisibleToolStripMenuItem"
        Me.TraceWindowVisibleToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.TraceWindowVisibleToolStripMenuItem.Text = "Show Trace Window"
        '
        'TVisibleToolStripMenuItem
        '
        Me.TVisibleToolStripMenuItem.Name = "TVisibleToolStripMenuItem"
        Me.TVisibleToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.TVisibleToolStripMenuItem.Text = "T.Visible"
        '
        'TraceTestToolStripMenuItem1
        '
        Me.TraceTestToolStripMenuItem1.Name = "TraceTestToolStripMenuItem1"
        Me.TraceTestToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.TraceTestToolStripMenuItem1.Text = "Trace Test"
        '
        'ExplorerAmInstallationsortÖffnenToolStripMenuItem
        '
        Me.ExplorerAmInstallationsortÖffnenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZielEinesLinkToolStripMenuItem})
        Me.ExplorerAmInstallationsortÖffnenToolStripMenuItem.Name = "ExplorerAmInstallationsortÖffnenToolStripMenuItem"
        Me.ExplorerAmInstallationsortÖffnenToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.ExplorerAmInstallationsortÖffnenToolStripMenuItem.Text = "Explorer am Installationsort öffnen"
        '
        'ZielEinesLinkToolStripMenuItem
        '
        Me.ZielEinesLinkToolStripMenuItem.Name = "ZielEinesLinkToolStripMenuItem"
        Me.ZielEinesLinkToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.ZielEinesLinkToolStripMenuItem.Text = "Ziel eines Link"
        '
        'LoggingToolStripMenuItem
        '
        Me.LoggingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolStripMenuItem1, Me.ReadShowToolStripMenuItem})
        Me.LoggingToolStripMenuItem.Name = "LoggingToolStripMenuItem"
        Me.LoggingToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.LoggingToolStripMenuItem.Text = "Logging"
        '
        'ShowToolStripMenuItem1
        '
        Me.ShowToolStripMenuItem1.Name = "ShowToolStripMenuItem1"
        Me.ShowToolStripMenuItem1.Size = New System.Drawing.Size(129, 22)
        Me.ShowToolStripMenuItem1.Text = "Show"
        '
        'ReadShowToolStripMenuItem
        '
        Me.ReadShowToolStripMenuItem.Name = "ReadShowToolStripMenuItem"
        Me.ReadShowToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ReadShowToolStripMenuItem.Text = "ReadShow"
        '
        'SendeXBytesYToolStripMenuItem
        '
        Me.SendeXBytesYToolStripMenuItem.Name = "SendeXBytesYToolStripMenuItem"
        Me.SendeXBytesYToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.SendeXBytesYToolStripMenuItem.Text = "Sende x Bytes y"
        '
        'FehlerBewusstErzeugenToolStripMenuItem
        '
        Me.FehlerBewusstErzeugenToolStripMenuItem.Name = "FehlerBewusstErzeugenToolStripMenuItem"
        Me.FehlerBewusstErzeugenToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.FehlerBewusstErzeugenToolStripMenuItem.Text = "Fehler bewusst erzeugen"
        '
        'BenchmarkTestToolStripMenuItem
        '
        Me.BenchmarkTestToolStripMenuItem.Name = "BenchmarkTestToolStripMenuItem"
        Me.BenchmarkTestToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.BenchmarkTestToolStripMenuItem.Text = "Benchmark Fenster zeigen"
        '
        'CultureInfoToolStripMenuItem
        '
        Me.CultureInfoToolStripMenuItem.Name = "CultureInfoToolStripMenuItem"
        Me.CultureInfoToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.CultureInfoToolStripMenuItem.Text = "Culture-Info"
        '
        'FormatCheckToolStripMenuItem
        '
        Me.FormatCheckToolStripMenuItem.Name = "FormatCheckToolStripMenuItem"
        Me.FormatCheckToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.FormatCheckToolStripMenuItem.Text = "Format Check"
        '
        'PrintTestToolStripMenuItem
        '
        Me.PrintTestToolStripMenuItem.Name = "PrintTestToolStripMenuItem"
        Me.PrintTestToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.PrintTestToolStripMenuItem.Text = "Print-Test"
        '
        'VerschlüsselungTestToolStripMenuItem
        '
        Me.VerschlüsselungTestToolStripMenuItem.Name = "VerschlüsselungTestToolStripMenuItem"
        Me.VerschlüsselungTestToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.VerschlüsselungTestToolStripMenuItem.Text = "AES Test"
        '
        'DESTestToolStripMenuItem
        '
        Me.DESTestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EncryptDecryptToolStripMenuItem, Me.DecryptToolStripMenuItem, Me.SplitVbcrlfTestToolStripMenuItem1})
        Me.DESTestToolStripMenuItem.Name = "DESTestToolStripMenuItem"
        Me.DESTestToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.DESTestToolStripMenuItem.Text = "3DES Test"
        '
        'EncryptDecryptToolStripMenuItem
        '
        Me.EncryptDecryptToolStripMenuItem.Name = "EncryptDecryptToolStripMenuItem"
        Me.EncryptDecryptToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.EncryptDecryptToolStripMenuItem.Text = "Encrypt-Decrypt to file"
        '
        'DecryptToolStripMenuItem
        '
        Me.DecryptToolStripMenuItem.Name = "DecryptToolStripMenuItem"
        Me.DecryptToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.DecryptToolStripMenuItem.Text = "Decrypt from file"
        '
        'SplitVbcrlfTestToolStripMenuItem1
        '
        Me.SplitVbcrlfTestToolStripMenuItem1.Name = "SplitVbcrlfTestToolStripMenuItem1"
        Me.SplitVbcrlfTestToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.SplitVbcrlfTestToolStripMenuItem1.Text = "Split vbcrlf Test"
        '
        'DateiLesenToolStripMenuItem
        '
        Me.DateiLesenToolStripMenuItem.Name = "DateiLesenToolStripMenuItem"
        Me.DateiLesenToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.DateiLesenToolStripMenuItem.Text = "Datei lesen"
        '
        'ArrayDimensionenToolStripMenuItem
        '
        Me.ArrayDimensionenToolStripMenuItem.Name = "ArrayDimensionenToolStripMenuItem"
        Me.ArrayDimensionenToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.ArrayDimensionenToolStripMenuItem.Text = "Array Dimensionen"
        '
        'OrdertestToolStripMenuItem
        '
        Me.OrdertestToolStripMenuItem.Name = "OrdertestToolStripMenuItem"
        Me.OrdertestToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.OrdertestToolStripMenuItem.Text = "Ordertest"
        '
        'AResArrayToolStripMenuItem
        '
        Me.AResArrayToolStripMenuItem.Name = "AResArrayToolStripMenuItem"
        Me.AResArrayToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.AResArrayToolStripMenuItem.Text = "aRes Array"
        '
        'ProzessorAuslastungToolStripMenuItem
        '
        Me.ProzessorAuslastungToolStripMenuItem.Name = "ProzessorAuslastungToolStripMenuItem"
        Me.ProzessorAuslastungToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.ProzessorAuslastungToolStripMenuItem.Text = "Prozessor Auslastung"
        '
        'Zahl2StringToolStripMenuItem
        '
        Me.Zahl2StringToolStripMenuItem.Name = "Zahl2StringToolStripMenuItem"
        Me.Zahl2StringToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.Zahl2StringToolStripMenuItem.Text = "Zahl nach String Konvertierung"
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 38400
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel3.Controls.Add(Me.SS9)
        Me.Panel3.Controls.Add(Me.SS8)
        Me.Panel3.Controls.Add(Me.SS7)
        Me.Panel3.Controls.Add(Me.SS6)
        Me.Panel3.Controls.Add(Me.SS5)
        Me.Panel3.Controls.Add(Me.SS4)
        Me.Panel3.Controls.Add(Me.SS3)
        Me.Panel3.Controls.Add(Me.SS2)
        Me.Panel3.Controls.Add(Me.SS1)
        Me.Panel3.Controls.Add(Me.SS0)
        Me.Panel3.Location = New System.Drawing.Point(951, 551)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(30, 138)
        Me.Panel3.TabIndex = 28
        Me.Panel3.Visible = False
        '
        'SS9
        '
        Me.SS9.Location = New System.Drawing.Point(4, 121)
        Me.SS9.Margin = New System.Windows.Forms.Padding(0)
        Me.SS9.Name = "SS9"
        Me.SS9.Size = New System.Drawing.Size(20, 13)
        Me.SS9.TabIndex = 19
        Me.SS9.Text = "16"
        Me.SS9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SS8
        '
        Me.SS8.Location = New System.Drawing.Point(4, 108)
        Me.SS8.Margin = New System.Windows.Forms.Padding(0)
        Me.SS8.Name = "SS8"
        Me.SS8.Size = New System.Drawing.Size(20, 13)
        Me.SS8.TabIndex = 18
        Me.SS8.Text = "16"
        Me.SS8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SS7
        '
        Me.SS7.Location = New System.Drawing.Point(4, 95)
        Me.SS7.Margin = New System.Windows.Forms.Padding(0)
        Me.SS7.Name = "SS7"
        Me.SS7.Size = New System.Drawing.Size(20, 13)
        Me.SS7.TabIndex = 17
        Me.SS7.Text = "16"
        Me.SS7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SS6
        '
        Me.SS6.Location = New System.Drawing.Point(4, 82)
        Me.SS6.Margin = New System.Windows.Forms.Padding(0)
        Me.SS6.Name = "SS6"
        Me.SS6.Size = New System.Drawing.Size(20, 13)
        Me.SS6.TabIndex = 16
        Me.SS6.Text = "16"
        Me.SS6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SS5
        '
        Me.SS5.Location = New System.Drawing.Point(4, 69)
        Me.SS5.Margin = New System.Windows.Forms.Padding(0)
        Me.SS5.Name = "SS5"
        Me.SS5.Size = New System.Drawing.Size(20, 13)
        Me.SS5.TabIndex = 15
        Me.SS5.Text = "16"
        Me.SS5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SS4
        '
        Me.SS4.Location = New System.Drawing.Point(4, 56)
        Me.SS4.Margin = New System.Windows.Forms.Padding(0)
        Me.SS4.Name = "SS4"
        Me.SS4.Size = New System.Drawing.Size(20, 13)
        Me.SS4.TabIndex = 14
        Me.SS4.Text = "16"
        Me.SS4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SS3
        '
        Me.SS3.Location = New System.Drawing.Point(4, 43)
        Me.SS3.Margin = New System.Windows.Forms.Padding(0)
        Me.SS3.Name = "SS3"
        Me.SS3.Size = New System.Drawing.Size(20, 13)
        Me.SS3.TabIndex = 13
        Me.SS3.Text = "16"
        Me.SS3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SS2
        '
        Me.SS2.Location = New System.Drawing.Point(4, 30)
        Me.SS2.Margin = New System.Windows.Forms.Padding(0)
        Me.SS2.Name = "SS2"
        Me.SS2.Size = New System.Drawing.Size(20, 13)
        Me.SS2.TabIndex = 12
        Me.SS2.Text = "16"
        Me.SS2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SS1
        '
        Me.SS1.Location = New System.Drawing.Point(4, 17)
        Me.SS1.Margin = New System.Windows.Forms.Padding(0)
        Me.SS1.Name = "SS1"
        Me.SS1.Size = New System.Drawing.Size(20, 13)
        Me.SS1.TabIndex = 11
        Me.SS1.Text = "16"
        Me.SS1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SS0
        '
        Me.SS0.Location = New System.Drawing.Point(4, 4)
        Me.SS0.Margin = New System.Windows.Forms.Padding(0)
        Me.SS0.Name = "SS0"
        Me.SS0.Size = New System.Drawing.Size(20, 13)
        Me.SS0.TabIndex = 10
        Me.SS0.Text = "16"
        Me.SS0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'C1StatusBar1
        '
        Me.C1StatusBar1.LeftPaneItems.Add(Me.RL_Msg)
        Me.C1StatusBar1.Location = New System.Drawing.Point(0, 688)
        Me.C1StatusBar1.Name = "C1StatusBar1"
        Me.C1StatusBar1.RightPaneItems.Add(Me.RL_Record)
        Me.C1StatusBar1.RightPaneItems.Add(Me.RL_MS)
        Me.C1StatusBar1.RightPaneItems.Add(Me.RL_ProgTime)
        Me.C1StatusBar1.RightPaneItems.Add(Me.RL_TraceInpDev)
        Me.C1StatusBar1.RightPaneItems.Add(Me.RibbonLabel1)
        Me.C1StatusBar1.RightPaneItems.Add(Me.RL_InpDev)
        Me.C1StatusBar1.RightPaneItems.Add(Me.RibbonLabel31)
        Me.C1StatusBar1.RightPaneItems.Add(Me.RibbonLabel32)
        Me.C1StatusBar1.RightPaneItems.Add(Me.RL_MSpZ)
        Me.C1StatusBar1.RightPaneItems.Add(Me.RL_MpS)
        Me.C1StatusBar1.Size = New System.Drawing.Size(1008, 22)
        Me.C1StatusBar1.VisualStyle = C1.Win.C1Ribbon.VisualStyle.Office2007Black
        '
        'RL_Msg
        '
        Me.RL_Msg.Name = "RL_Msg"
        '
        'RL_Record
        '
        Me.RL_Record.Name = "RL_Record"
        Me.RL_Record.SmallImage = CType(resources.GetObject("RL_Record.SmallImage"), System.Drawing.Image)
        Me.RL_Record.Text = "Record"
        Me.RL_Record.Visible = False
        '
        'RL_MS
        '
        Me.RL_MS.Name = "RL_MS"
        Me.RL_MS.Text = " "
        '
        'RL_ProgTime
        '
        Me.RL_ProgTime.Name = "RL_ProgTime"
        Me.RL_ProgTime.Text = "ProgTime"
        Me.RL_ProgTime.ToolTip = "Program Running Time"
        '
        'RL_TraceInpDev
        '
        Me.RL_TraceInpDev.Name = "RL_TraceInpDev"
        Me.RL_TraceInpDev.Text = " TraceInpDev"
        Me.RL_TraceInpDev.ToolTip = "Number of Input-Device-Logs"
        '
        'RibbonLabel1
        '
        Me.RibbonLabel1.Name = "RibbonLabel1"
        Me.RibbonLabel1.Text = "Res.Save"
        Me.RibbonLabel1.ToolTip = "(ENC = unreadable encrypted saved,   ASC = readable ASCII saved) / (No. of Test)"
        '
        'RL_InpDev
        '
        Me.RL_InpDev.MinTextWidth = 40
        Me.RL_InpDev.Name = "RL_InpDev"
        Me.RL_InpDev.Text = "BMC-AD"
        '
        'RibbonLabel31
        '
        Me.RibbonLabel31.MinTextWidth = 32
        Me.RibbonLabel31.Name = "RibbonLabel31"
        Me.RibbonLabel31.Text = "--.-% "
        Me.RibbonLabel31.ToolTip = "Processor using ""0"""
        '
        'RibbonLabel32
        '
        Me.RibbonLabel32.MinTextWidth = 32
        Me.RibbonLabel32.Name = "RibbonLabel32"
        Me.RibbonLabel32.Text = "--.-% "
        Me.RibbonLabel32.ToolTip = "Processor using ""Total"""
        '
        'RL_MSpZ
        '
        Me.RL_MSpZ.MinTextWidth = 30
        Me.RL_MSpZ.Name = "RL_MSpZ"
        Me.RL_MSpZ.Text = "Speed"
        Me.RL_MSpZ.ToolTip = "Speed for 1 Measuring<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ MilliSeconds / Zyklus ]"
        '
        'RL_MpS
        '
        Me.RL_MpS.MinTextWidth = 30
        Me.RL_MpS.Name = "RL_MpS"
        Me.RL_MpS.Text = "Speed"
        Me.RL_MpS.ToolTip = "Average Speed of last 10 Seconds<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[ Measurings /" & _
            " Second ]"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.Controls.Add(Me.L_16)
        Me.Panel2.Controls.Add(Me.L_15)
        Me.Panel2.Controls.Add(Me.L_14)
        Me.Panel2.Controls.Add(Me.L_13)
        Me.Panel2.Controls.Add(Me.L_12)
        Me.Panel2.Controls.Add(Me.L_11)
        Me.Panel2.Controls.Add(Me.L_10)
        Me.Panel2.Controls.Add(Me.L_09)
        Me.Panel2.Controls.Add(Me.L_08)
        Me.Panel2.Controls.Add(Me.L_07)
        Me.Panel2.Controls.Add(Me.L_06)
        Me.Panel2.Controls.Add(Me.L_05)
        Me.Panel2.Controls.Add(Me.L_04)
        Me.Panel2.Controls.Add(Me.L_03)
        Me.Panel2.Controls.Add(Me.L_02)
        Me.Panel2.Controls.Add(Me.L_01)
        Me.Panel2.Location = New System.Drawing.Point(785, 452)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(59, 237)
        Me.Panel2.TabIndex = 29
        Me.Panel2.Visible = False
        '
        'L_16
        '
        Me.L_16.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_16.Location = New System.Drawing.Point(4, 219)
        Me.L_16.Margin = New System.Windows.Forms.Padding(0)
        Me.L_16.Name = "L_16"
        Me.L_16.Size = New System.Drawing.Size(50, 13)
        Me.L_16.TabIndex = 25
        Me.L_16.Text = "--.---"
        Me.L_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_15
        '
        Me.L_15.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_15.Location = New System.Drawing.Point(4, 206)
        Me.L_15.Margin = New System.Windows.Forms.Padding(0)
        Me.L_15.Name = "L_15"
        Me.L_15.Size = New System.Drawing.Size(50, 13)
        Me.L_15.TabIndex = 24
        Me.L_15.Text = "--.---"
        Me.L_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_14
        '
        Me.L_14.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_14.Location = New System.Drawing.Point(4, 193)
        Me.L_14.Margin = New System.Windows.Forms.Padding(0)
        Me.L_14.Name = "L_14"
        Me.L_14.Size = New System.Drawing.Size(50, 13)
        Me.L_14.TabIndex = 23
        Me.L_14.Text = "--.---"
        Me.L_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_13
        '
        Me.L_13.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_13.Location = New System.Drawing.Point(4, 176)
        Me.L_13.Margin = New System.Windows.Forms.Padding(0)
        Me.L_13.Name = "L_13"
        Me.L_13.Size = New System.Drawing.Size(50, 13)
        Me.L_13.TabIndex = 22
        Me.L_13.Text = "--.---"
        Me.L_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_12
        '
        Me.L_12.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_12.Location = New System.Drawing.Point(4, 163)
        Me.L_12.Margin = New System.Windows.Forms.Padding(0)
        Me.L_12.Name = "L_12"
        Me.L_12.Size = New System.Drawing.Size(50, 13)
        Me.L_12.TabIndex = 21
        Me.L_12.Text = "--.---"
        Me.L_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_11
        '
        Me.L_11.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_11.Location = New System.Drawing.Point(4, 150)
        Me.L_11.Margin = New System.Windows.Forms.Padding(0)
        Me.L_11.Name = "L_11"
        Me.L_11.Size = New System.Drawing.Size(50, 13)
        Me.L_11.TabIndex = 20
        Me.L_11.Text = "--.---"
        Me.L_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_10
        '
        Me.L_10.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_10.Location = New System.Drawing.Point(4, 133)
        Me.L_10.Margin = New System.Windows.Forms.Padding(0)
        Me.L_10.Name = "L_10"
        Me.L_10.Size = New System.Drawing.Size(50, 13)
        Me.L_10.TabIndex = 19
        Me.L_10.Text = "--.---"
        Me.L_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_09
        '
        Me.L_09.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_09.Location = New System.Drawing.Point(4, 116)
        Me.L_09.Margin = New System.Windows.Forms.Padding(0)
        Me.L_09.Name = "L_09"
        Me.L_09.Size = New System.Drawing.Size(50, 13)
        Me.L_09.TabIndex = 18
        Me.L_09.Text = "--.---"
        Me.L_09.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_08
        '
        Me.L_08.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_08.Location = New System.Drawing.Point(4, 103)
        Me.L_08.Margin = New System.Windows.Forms.Padding(0)
        Me.L_08.Name = "L_08"
        Me.L_08.Size = New System.Drawing.Size(50, 13)
        Me.L_08.TabIndex = 17
        Me.L_08.Text = "--.---"
        Me.L_08.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_07
        '
        Me.L_07.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_07.Location = New System.Drawing.Point(4, 90)
        Me.L_07.Margin = New System.Windows.Forms.Padding(0)
        Me.L_07.Name = "L_07"
        Me.L_07.Size = New System.Drawing.Size(50, 13)
        Me.L_07.TabIndex = 16
        Me.L_07.Text = "--.---"
        Me.L_07.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_06
        '
        Me.L_06.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_06.Location = New System.Drawing.Point(4, 73)
        Me.L_06.Margin = New System.Windows.Forms.Padding(0)
        Me.L_06.Name = "L_06"
        Me.L_06.Size = New System.Drawing.Size(50, 13)
        Me.L_06.TabIndex = 15
        Me.L_06.Text = "--.---"
        Me.L_06.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_05
        '
        Me.L_05.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_05.Location = New System.Drawing.Point(4, 60)
        Me.L_05.Margin = New System.Windows.Forms.Padding(0)
        Me.L_05.Name = "L_05"
        Me.L_05.Size = New System.Drawing.Size(50, 13)
        Me.L_05.TabIndex = 14
        Me.L_05.Text = "--.---"
        Me.L_05.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_04
        '
        Me.L_04.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_04.Location = New System.Drawing.Point(4, 47)
        Me.L_04.Margin = New System.Windows.Forms.Padding(0)
        Me.L_04.Name = "L_04"
        Me.L_04.Size = New System.Drawing.Size(50, 13)
        Me.L_04.TabIndex = 13
        Me.L_04.Text = "--.---"
        Me.L_04.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_03
        '
        Me.L_03.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_03.Location = New System.Drawing.Point(4, 30)
        Me.L_03.Margin = New System.Windows.Forms.Padding(0)
        Me.L_03.Name = "L_03"
        Me.L_03.Size = New System.Drawing.Size(50, 13)
        Me.L_03.TabIndex = 12
        Me.L_03.Text = "--.---"
        Me.L_03.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_02
        '
        Me.L_02.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_02.Location = New System.Drawing.Point(4, 17)
        Me.L_02.Margin = New System.Windows.Forms.Padding(0)
        Me.L_02.Name = "L_02"
        Me.L_02.Size = New System.Drawing.Size(50, 13)
        Me.L_02.TabIndex = 11
        Me.L_02.Text = "--.---"
        Me.L_02.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'L_01
        '
        Me.L_01.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_01.Location = New System.Drawing.Point(4, 4)
        Me.L_01.Margin = New System.Windows.Forms.Padding(0)
        Me.L_01.Name = "L_01"
        Me.L_01.Size = New System.Drawing.Size(50, 13)
        Me.L_01.TabIndex = 10
        Me.L_01.Text = "--.---"
        Me.L_01.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ExpressionEditorCollection1
        '
        Me.ExpressionEditorCollection1.DataMember = Nothing
        '
        'ExpressionEditorCollection2
        '
        Me.ExpressionEditorCollection2.DataMember = Nothing
        '
        'F_
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 710)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.C1StatusBar1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(400, 0)
        Me.Name = "F_"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "LAB - Burst-Test"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.C1StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
