''' <summary>
''' Holds the BT3 calibration tables, byte buffers and display settings, and configures the shared
''' program for the burst test. X_VarInit overwrites the version text, data folders and file names,
''' then relabels and reveals main-form menu items. SetDeviceAdressNr shows or hides F_BC1A, but
''' refuses when the AD-board option is set.
''' </summary>
Module M_Var_BT
    '****************     Calibration    *********************************
    Public CalPr(12, 5) As Single    '(Kanal 0-12, Value 0-5)
    Public CalVo(12, 1) As Single    '(Kanal 0-12, Value 0-1)
    Public Cal_LiterProMin As Single = 28
    Public Cal_Pressure As Single = 2
    Public Cal_Description As String = ""
    '*********************************************************************
    '---  BT3
    Public AA As String = "", EA As Byte = 0, RX1(95), RX2(95), RX1ind, RX2ind, II, SetAdressNr As Byte
    Public SensorFakt As Single = 1
    Public ShowPressureSpeed As Boolean = False
    ' --------------------------------------------------------------------------------------------
Sub X_VarInit()           ' die hier beschriebenem Variablen von BT3 überschreiben 
    ' VersString is read once, when this runs.
    ProgrammVersion = "LAB - Burst-Test         Version: " & VersString
    ' Each folder ends in a backslash, so CalibPath & CalFileName forms a full path.
    CalibPath = "C:\MELDEVO-DATA\LAB-BT3\Calibration\"
    CalFileName = "BT3.CAL"
    TestPath = "C:\MELDEVO-DATA\LAB-BT3\Test\"
    LabTest = "BT3" : DotTest = ".BT3"
    TemplatePath = "C:\MELDEVO-DATA\LAB-BT3\Template\"
    LogPath = "C:\MELDEVO-DATA\LAB-BT3\Log\"
    OthersPath = "C:\MELDEVO-DATA\LAB-BT3\Others\"
    '---------------------------------
    '---------------------------------------
    F_.BackgroundImage = My.Resources.Burst_1024_768
    F_.XxxxxTestToolStripMenuItem.Text = "Burst-Test"
    F_.XXXXXToolStripMenuItem.Text = "BURST-TEST"
    F_.InputMonitorToolStripMenuItem.Visible = True
    F_.BoardCheckAllSmallToolStripMenuItem.Visible = True
    F_.ADBoardToolStripMenuItem.Text = "AD-Board Uninterrupted Reading Test" & "   (only for old BT2-Boxes)"
    F_.PlayRecordedFileToolStripMenuItem.Visible = True
End Sub
    '------------------------------------------------------
    Sub SetDeviceAdressNr()
        ' Exit Sub shares the If line, so the form stays untouched in AD-board mode.
        If oINI.ADConv = True Then MsgBox("This BT3 function is not available, because:" & vbCrLf & "Settings Dialog - Option: 'Run as BT2 with AD-Board' is checked") : Exit Sub
        ' Each call flips visibility, so a second call hides the form again.
        F_BC1A.Visible = Not F_BC1A.Visible
        F_BC1A.WindowState = FormWindowState.Normal
    End Sub
    '------------------------------------------------------
End Module
