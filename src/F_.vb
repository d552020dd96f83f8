Imports System.IO
Imports System.IO.Ports
Partial Public Class F_
    Inherits System.Windows.Forms.Form

    ' *** Load In...Show
    ' ***********************************************************************************************************************************

    Private Sub F__Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Runs before anything else in Load, so the paths and values that the later steps read are
        ' already set when they are used.
        X_VarInit()
        SetTitle()

        ' The data folders are created before logging and settings are opened, so later file
        ' writes find their folders; CreateDirectory does nothing if a folder already exists.
        Directory.CreateDirectory(CalibPath)
        Directory.CreateDirectory(TestPath)
        Directory.CreateDirectory(TemplatePath)
        Directory.CreateDirectory(LogPath)
        Directory.CreateDirectory(OthersPath)

        ' Logging is set up only after LogPath exists, because it writes into that folder.
        X_M_Logging.LCreate()

        ' The settings must be open before LocationKorrigation and the window placement below,
        ' because both read the window values stored in oINI.
        oINI = New C_INI
        oINI.Open()

        F_TE.CreateControl()

        ' Clamps the stored position first, so the window cannot be placed off the primary screen
        ' by a position saved on a larger or different display.
        LocationKorrigation()
        Me.Location = New Point(oINI.MainWindowLocation.X, oINI.MainWindowLocation.Y)
        Me.Size = New Point(oINI.MainWindowSize.X, oINI.MainWindowSize.Y)
        ' The window state is applied after the location and size, so the stored normal bounds
        ' stay the ones the window returns to from a maximized state.
        Me.WindowState = oINI.MainWindowState
        ' Under Mono this resize leaves the hidden panels where the autoscaling put them, and their
        ' distance to the window's edge is then taken from there: shown once, they move with the size.
        Panel2.Visible = True : Panel2.Visible = False : Panel3.Visible = True : Panel3.Visible = False

        ' welteren neu in Abstand 43!!! neue Funktion
        L_Voltages = New Label() {L_01, L_01, L_02, L_03, L_04, L_05, L_06, L_07, L_08, L_09, L_10, L_11, L_12, L_13, L_14, L_15, L_16}
        ' L_Voltages holds L_01 at both index 0 and index 1, so L_Voltages(n) is label L_n for n
        ' from 1 to 16. For a "WT" lab test, L_04 to L_10 are stacked 13 pixels apart from y = 43
        ' (43, 56, ..., 121), and L_11 to L_13 are moved to fixed rows at 144, 167 and 180.
        If LabTest.Contains("WT") Then

            L_04.Location = New Point(4, 43 + 13 * 0)
            L_05.Location = New Point(4, 43 + 13 * 1)
            L_06.Location = New Point(4, 43 + 13 * 2)
            L_07.Location = New Point(4, 43 + 13 * 3)
            L_08.Location = New Point(4, 43 + 13 * 4)
            L_09.Location = New Point(4, 43 + 13 * 5)
            L_10.Location = New Point(4, 43 + 13 * 6)

            L_11.Location = New Point(4, 144)
            L_12.Location = New Point(4, 167)
            L_13.Location = New Point(4, 180)

        End If

        ' The script-control object must exist before the first timer tick, because Timer1_Tick
        ' calls oSC.Reg on every cycle.
        oSC = New C_SC
        ' Calibration and lab identity are loaded before the culture change below, so any text
        ' they parse is read with the culture that was active at start.
        F_Cal.LoadCalibration("F_", True, "")

        ' Fills the LI_ arrays that Licensed and the license status display use by index.
        LoadLabIdent()

        ' Decimal Separator in ProgCulture using '.'
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("ms-MY")

    End Sub

    ''' <summary>
    ''' Runs once the window is first visible, so the message boxes and input devices start after
    ''' the form is on screen.
    ''' </summary>
    Private Sub F__Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown

        'test für Fendario
        If System.Environment.MachineName = _
            "FENDARIO-TP-P70" Then
            ' On one specific machine, MS mode is switched on at start, as if the '|' key had been
            ' pressed.
            MeineSF("KEY", "|")
        End If

        ' If not a MS-Version check if the EXE-File is old. If it is old say it and force to use a newer one
        VersDaysOld = Date.Now().Subtract(VersDate).Days
        ' The age warning is shown only outside MS mode and only for builds less than 10 days old;
        ' it says "day" when VersDaysOld is 1 and "days" otherwise.
        If MS = False Then
            If VersDaysOld < 10 Then
                MsgBox("This is a new version of " & LabTest & " software, only " & VersDaysOld & If(VersDaysOld = 1, " day old.", " days old.") & vbNewLine _
                     & vbNewLine _
                     & "Please use this latest version as ever you can." & vbNewLine _
                     & "In case of any trouble with this version, report it please to welteren" & vbNewLine _
                     & "and continue your work with an older established version.")
            End If
        End If

        ' The start marker goes into trace buffer 0 before the input device is opened, so it comes
        ' before any device data in that buffer.
        TB.CZ(0, " DateTimeDif: DateTimeNow: --- Program Start ---", 255, True)
        InputDeviceOpen()

        F_SM.SM_Load()

        ' The timer is started last, so DataCom never runs before the input device and the state
        ' machine are loaded.
        Timer1.Enabled = True

    End Sub

    ' *** Beenden
    ' ***********************************************************************************************************************************
    Private Sub F__FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Dim f As Long = 0

        ' Places Msg2 centred horizontally and at 60% of the working-area height, so it is ready
        ' wherever it is shown later.
        Msg2.Location = New System.Drawing.Point(CInt(My.Computer.Screen.WorkingArea.Width / 2 - Msg2.Width / 2), CInt(My.Computer.Screen.WorkingArea.Height * 0.6))

        ' Closing goes ahead only when the user confirms; ComRun is cleared first, so the serial
        ' handler stops filling RX1 before the settings and the final log are written.
        If MessageBox.Show("Are you sure to exit the LAB Burst-Test program?", "LAB Burst-Test terminate?", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
            ComRun = False
            oINI.Save()
            TB.CZ(0, " DateTimeDif: DateTimeNow: --- Program End ---", 0, True)
            TB.WriteLog(0, LogPath + LogPath_InpDevWork + "\", LogPath_InpDevWork, False, True)
            For i = 0 To 100000000
                f = f + 1
            Next
        Else
            ' Cancelling the event keeps the form and all its state open.
            e.Cancel = True ' to stop form closing
        End If

    End Sub

    ' ***********************************************************************************************************************************
    ' LI License Information
    ' ***********************************************************************************************************************************
    Private Sub LoadLabIdent()
        ' Erstellt die Infodaten für ReadLabIdent
        LI_Names = Directory.GetFiles(OthersPath, "Lab-Ident*.rtf")
        ' Each "Lab-Ident*.rtf" file in OthersPath becomes one entry. The three LI_ arrays run in
        ' parallel by index, and each header's license is checked against a ".txt" file with the
        ' same base name.
        If LI_Names.Length > 0 Then
            ReDim LI_Header(0 To LI_Names.Length - 1)
            ReDim LI_License(0 To LI_Names.Length - 1)
            Dim i As Short
            For i = 0 To LI_Names.Length - 1
                ' Cuts the 4-character ".rtf" extension, so LI_Names keeps the base path that both
                ' the ".rtf" and the ".txt" names are built from.
                LI_Names(i) = LI_Names(i).Substring(0, LI_Names(i).Length - 4)
                LI_Header(i) = File.ReadAllText(LI_Names(i) + ".rtf")
                LI_License(i) = LicenseCheck(LI_Names(i) + ".txt", LicenseCreateSum(LI_Header(i)))
            Next
        Else
            ' With no files found, a single entry is built from the embedded resource and is
            ' always treated as licensed, so LI_Anz is never 0.
            ReDim LI_Names(0 To 0)
            ReDim LI_Header(0 To 0)
            ReDim LI_License(0 To 0)
            LI_Names(0) = "This is a internal resource\Lab-Ident welteren dummy joke header"
            LI_Header(0) = My.Resources.Lab_Ident
            LI_License(0) = True
        End If
        LI_Anz = LI_Names.Length
    End Sub

    ''' <summary>
    ''' Licensed means the paired text file exists and contains the checksum text anywhere in it; a
    ''' missing file gives False.
    ''' </summary>
    Private Function LicenseCheck(ByVal LicenseFile As String, ByVal RTF_CheckSum As String)
        If File.Exists(LicenseFile) Then
            Return File.ReadAllText(LicenseFile).Contains(RTF_CheckSum)
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Builds the checksum from the header's character codes: for the first characters (up to index
    ''' 5,000,000) each code is multiplied by its index, and from index 5,000,000 on each code is
    ''' added without weight. Example: for "AB" the sum is 0*65 + 1*66 = 66, so the result is "66".
    ''' For headers shorter than 5,000,001 characters the second loop does not run. The header must
    ''' not be empty, since Length - 1 = -1 cannot be converted to UInt32.
    ''' </summary>
    Private Function LicenseCreateSum(ByRef HeaderCheck As String) As String
        Dim i As Integer
        Dim LicSubOneTo5 As ULong = 0
        Dim LicSub400To5 As UInt32 = CUInt(Math.Min(HeaderCheck.Length - 1, 5000000))
        Dim LicSub400To4ov As UInt32 = CUInt(Math.Min(HeaderCheck.Length - 1, 400000000))
        For i = 0 To LicSub400To5
            LicSubOneTo5 += i * Asc(HeaderCheck.Substring(i, 1))
        Next
        For i = 5000000 To LicSub400To4ov
            LicSubOneTo5 += Asc(HeaderCheck.Substring(i, 1))
        Next
        Return LicSubOneTo5.ToString
    End Function

    ''' <summary>
    ''' Writes the checksum of the current header into its ".txt" file, so LicenseCheck accepts it
    ''' on the next start; the in-memory flag and the status form are updated at once.
    ''' </summary>
    Public Sub Licensed()
        File.WriteAllText(LI_Names(LI_AktIndex) + ".txt", LicenseCreateSum(LI_Header(LI_AktIndex)).ToString + vbNewLine)
        LI_License(LI_AktIndex) = True
        F_PV_Mea_Strg.LI_ShowStatusInForm()
    End Sub

    ' *** ShortTimer-Zyklus
    ' ***********************************************************************************************************************************

    Private Sub Timer1_Tick(sender As System.Object, _
                            e As System.EventArgs) _
                    Handles Timer1.Tick
        ' The timer is stopped while one cycle runs and restarted at the end, so ticks never
        ' overlap and the interval counts from the end of the previous cycle.
        Timer1.Stop()

        ' ZyklusStart and ZyklusEnd bracket DataCom and the two status updates, giving the
        ' duration of one cycle.
        ZyklusStart = Date.Now
        DataCom()
        RL_ProgTime.Text = Date.Now.Subtract(ProgramStart).ToString("d\.hh\:mm\:ss")
        RL_TraceInpDev.Text = TB.Counter(0).ToString()

        ZyklusEnd = Date.Now

        ' Add a shot to ScriptControl of Data-Example from F_InpDev
        oSC.Reg()

        Timer1.Start()
    End Sub

    ' *** RS232 Input Data Received
    ' ****************************************************************************************************
    Private Sub SerialPort1_DataReceived(sender As Object, _
                                         e As SerialDataReceivedEventArgs) _
                    Handles SerialPort1.DataReceived

        ' ReadExisting runs even when ComRun is False, so the port's buffer is drained and old
        ' bytes are not delivered later.
        Dim indata As String = SerialPort1.ReadExisting()

        If ComRun Then

            Dim PrivChar As String
            For Each PrivChar In indata
                ' RX1 takes at most 96 bytes (index 0 to 95); further characters are dropped until
                ' RX1ind is reset elsewhere. This handler runs on the serial port's own thread,
                ' not the UI thread.
                If RX1ind <= 95 Then
                    RX1(RX1ind) = CByte(Asc(PrivChar))
                    RX1ind = CByte(RX1ind + 1)
                End If
            Next

        End If

    End Sub

    ' *** Window-Event
    ' ***********************************************************************************************************************************

    Private Sub F__LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged
        ' These handlers can fire before Load has created oINI, hence the Nothing check. Only the
        ' normal state is stored, so a maximized or minimized window never overwrites the restore
        ' bounds.
        If Not oINI Is Nothing Then
            If Me.WindowState = FormWindowState.Normal Then
                oINI.MainWindowLocation.X = Me.Location.X
                oINI.MainWindowLocation.Y = Me.Location.Y
            End If
        End If
    End Sub
    Private Sub F__SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        If Not oINI Is Nothing Then
            If Me.WindowState = FormWindowState.Normal Then
                oINI.MainWindowSize.X = Me.Width
                oINI.MainWindowSize.Y = Me.Height
            End If
        End If
    End Sub

    ''' <summary>
    ''' Example: with a working-area width of 1920, a stored width of 800 and a stored X of 1500, X
    ''' becomes Min(1120, 1500) = 1120. A window wider than the screen gets X = 0 from the Max.
    ''' </summary>
    Public Sub LocationKorrigation()
        ' Resize to prev standard if not suitable
        oINI.MainWindowLocation.X = Math.Max(0, Math.Min(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - oINI.MainWindowSize.X, oINI.MainWindowLocation.X))
        oINI.MainWindowLocation.Y = Math.Max(0, Math.Min(System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - oINI.MainWindowSize.Y, oINI.MainWindowLocation.Y))
    End Sub

    ''' <summary>
    ''' A minimized state is never stored, so the next start cannot open as a minimized window.
    ''' </summary>
    Public Sub StorWindowState()
        ' Only Save if not Minimized
        If WindowState = FormWindowState.Maximized Or WindowState = FormWindowState.Normal Then
            oINI.MainWindowState = WindowState
        End If
    End Sub

    ' *** Windows-Form-Control
    ' ***********************************************************************************************************************************

    Public Sub MeineSF(ByVal mode As String, ByVal cAkt As String, Optional ByVal eButton As Integer = 0)

        ' The Static values keep their contents between calls. The "bub" flags decide whether a
        ' hover panel hides again on mouse-leave; a right click sets them to False, which keeps
        ' the panel open until the mouse leaves it again.
        Static KeyCodeUmlaute As String = ""
        Static cAktPos As String = ""
        Static MFCreg As String = ""
        Static MSCbub As Boolean = True
        Static MFCbub As Boolean = True
        Static TraceBub As Boolean = True
        Static OV_Start As DateTime

        ' And binds tighter than Or here, so MS mode toggles either on the '|' key or on a right
        ' double-click while the last region reported was "MS". The MS-only print menu entries
        ' follow the same flag.
        If mode = "KEY" And cAkt = "|" Or mode = "DCL" And eButton = MouseButtons.Right And MFCreg = "MS" Then
            ToolStripMenuItemMS.Enabled = Not ToolStripMenuItemMS.Enabled
            MS = ToolStripMenuItemMS.Enabled

            RL_MS.Text = If(MS, ".", " ")

            PrintToolStripMenuItem1.Visible = ToolStripMenuItemMS.Enabled
            PrintToolStripMenuItem2.Visible = ToolStripMenuItemMS.Enabled
            ToolStripSeparator3.Visible = ToolStripMenuItemMS.Enabled
            PrintValidationcalibrationsheetToolStripMenuItem.Visible = ToolStripMenuItemMS.Enabled
        End If

        ' Mouse: leave object
        If mode = "POS" Then
            ' "POS" reports the region under the mouse, and an empty cAkt means the mouse left a
            ' region. cAktPos still holds the previous region here, because it is updated only at
            ' the end of the method.
            MFCreg = cAkt
            If cAkt = "InpDev" And oINI.ADConv Then
                Panel2.Visible = True
            End If
            ' The panel hides on leave only if it was not pinned; leaving also resets the pin, so
            ' the next hover starts unpinned again.
            If cAktPos = "InpDev" And cAkt = "" And MSCbub Then
                Panel2.Visible = False
            End If
            If cAktPos = "InpDev" And cAkt = "" Then
                MSCbub = True
            End If
            If cAkt = "3" Then
                Panel3.Visible = True
            End If
            If cAktPos = "3" And cAkt = "" And MFCbub Then
                Panel3.Visible = False
            End If
            If cAktPos = "3" And cAkt = "" Then
                MFCbub = True
            End If
            If MS = True Then
                If cAkt = "TraceInpDev" Then
                    TB.Visible = True
                End If
                If cAktPos = "TraceInpDev" And cAkt = "" And TraceBub Then
                    TB.Visible = False
                End If
                If cAktPos = "TraceInpDev" And cAkt = "" Then
                    TraceBub = True
                End If
            End If
        End If

        ' Mouse: double clicking >>
        If mode = "DCL" And eButton = MouseButtons.Left Then
            ' A left double-click on the trace region shows or hides the record control; over no
            ' region it shows or hides Msg2.
            If MFCreg = "TraceInpDev" Then
                RL_Record.Visible = Not RL_Record.Visible
                RL_Record.ToolTip = "Loging-Path:<br>" + LogPath + LogPath_RecInpData + "\<br>(Right-Click) will open Explorer at loging Path<br>(Left-Click) will start recording"
            ElseIf MFCreg.Length = 0 Then
                Msg2.Visible = Not Msg2.ContainsFocus
                If Msg2.Visible Then
                    Msg2.Focus()
                End If
            End If
        End If

        ' Mouse: entering enabled object 
        If mode = "MCL" And cAkt.Length > 0 Then
            MFCreg = cAkt
        End If

        ' Mouse: leave object 
        If mode = "MCL" And eButton = MouseButtons.Right Then
            If MFCreg = "InpDev" Then MSCbub = False
            If MFCreg = "3" Then MFCbub = False
            If MS = True Then
                If MFCreg = "TraceInpDev" Then TraceBub = False
            End If
        End If

        ' Disable Mous-Click on Record, when Running is on -> too dangerous
        If mode = "MCL" And MFCreg = "Record" And cAkt.Length = 0 And eButton = MouseButtons.Left And oINI.TraChAct.Contains("R") Then
            Msg1.T("Do not click! Automatically running is set", 2500)
            mode = "" ' Know Effect
        End If


        ' Mouse: handle RL_Record
        If mode = "MCL" And MFCreg.Contains("Record") Then
            Dim DirName As String = LogPath + LogPath_RecInpData + "\"
            ' The file name is the record prefix plus a "-yyyyMMdd-HHmmss" stamp, DotTest and
            ' "Rec", so each recording gets its own file.
            Dim LoPath As String = LogPath_RecInpData + Date.Now.ToString("-yyyyMMdd-HHmmss") + DotTest + "Rec"
            '^^^ Should not use DateTimeInfo in order to avoid problem with data allignment to time (overview)
            If eButton = MouseButtons.Left Then
                ' A left click stops a running recording and writes an end marker. Otherwise it
                ' opens a new file headed by the start time, the computer name, the test file and
                ' the current calibration file. The region "RecordOn" only ever starts a
                ' recording.
                If LogInpData.Running And Not MFCreg = "RecordOn" Then
                    LogInpData.WriteString("//End: " & DateTimeInfo(OV_Start))
                    LogInpData.Close()
                    RL_Record.Text = "Start"
                    RL_Record.ToolTip = "Input-Data are saved to:<br>" + DirName + LoPath + "<br>(Right-Click) will open explorer at this path<br>(Left-Click) will start next recording"
                Else
                    OV_Start = Date.Now
                    LogInpData.Open(DirName, LoPath)
                    LogInpData.WriteStringLine("//Start: " & DateTimeInfo(OV_Start))
                    LogInpData.WriteStringLine("//ID: " + My.Computer.Name)
                    LogInpData.WriteStringLine("//ID: " + TestFile + DotTest)
                    LogInpData.WriteFile(CalibPath + CalFileName, "//Cal: ")
                    RL_Record.ToolTip = "Input-Data are loging to:<br>" + DirName + LoPath + "<br>(Right-Click) will open explorer at this path<br>(Left-Click) will stop recording"
                End If
            Else
                ' Any other button opens the folder of the recordings in Explorer.
                Process.Start("explorer.exe", DirName)
            End If
        End If

        If MS = True Then

            ' Mouse: double clicking
            If mode = "DCL" And MFCreg = "1" Then
                F_TE.TestSave("")
            End If
            If mode = "DCL" And MFCreg = "InpDev" Then
                F_Set.ShowDialogFull()
            End If

            ' The keys below ('}', '@', '²', '³' and the "1104" sequence) act only in MS mode.
            If cAkt = "}" Then ' }
                Msg2.TextBox1.TextAlign = HorizontalAlignment.Left
                Msg2.p("Dear User" + vbNewLine _
                               + vbNewLine _
                               + "Please make a break with your work" + vbNewLine _
                               + vbNewLine _
                               + "Computer need service")

                Msg2.Visible = Not Msg2.ContainsFocus
                If Msg2.Visible Then
                    Msg2.Focus()
                End If
            End If

            If cAkt = "@" Then
                MenuStrip1.Visible = Not MenuStrip1.Visible
                ' The test form fills the client area below the menu, when the menu is shown, and
                ' above the status bar.
                Dim DiffPixel As Byte = If(MenuStrip1.Visible, CType(MenuStrip1.Height, Byte), CType(0, Byte))
                F_TE.Size = New Size(Me.ClientSize.Width, Me.ClientSize.Height - C1StatusBar1.Height - DiffPixel)
                F_TE.Location = New Point(0, DiffPixel)
            End If

            If F_PV_Mea_Strg.Visible Then
                ' Keeps only the last 4 characters typed while the measurement form is visible.
                ' Typing "1104" in a row marks the current Lab-Ident as licensed through Licensed.
                KeyCodeUmlaute = Strings.Right(KeyCodeUmlaute + cAkt, 4)
                If KeyCodeUmlaute = "1104" Then Licensed() ' "°"
            End If

            If cAkt = "²" Then
                T.Visible = Not T.Visible
            ElseIf cAkt = "³" Then
                ' Draws two fixed polylines in series 0 and 1. Series 0 runs
                ' (0,3)-(10,3)-(14,2)-(14,1) with a white dashed line. Series 1 runs
                ' (0,2)-(10,2)-(14,1)-(14,0); its color is set twice, so the last value, yellow,
                ' is the one kept.
                F_TE.M(0).X.Clear()
                F_TE.M(0).Y.Clear()
                F_TE.M(0).LineStyle.Color = Color.White
                F_TE.M(0).LineStyle.Pattern = C1.Win.C1Chart.LinePatternEnum.Dash '- - - - - - - - 
                F_TE.M(0).X.Add(0)
                F_TE.M(0).Y.Add(3)
                F_TE.M(0).X.Add(10)
                F_TE.M(0).Y.Add(3)
                F_TE.M(0).X.Add(14)
                F_TE.M(0).Y.Add(2)
                F_TE.M(0).X.Add(14)
                F_TE.M(0).Y.Add(1)

                F_TE.M(1).X.Clear()
                F_TE.M(1).Y.Clear()
                F_TE.M(1).LineStyle.Color = Color.White
                F_TE.M(1).LineStyle.Pattern = C1.Win.C1Chart.LinePatternEnum.None
                F_TE.M(1).X.Add(0)
                F_TE.M(1).Y.Add(2)
                F_TE.M(1).X.Add(10)
                F_TE.M(1).Y.Add(2)

                F_TE.M(1).LineStyle.Color = Color.Yellow '—————— M(1)
                F_TE.M(1).X.Add(14)
                F_TE.M(1).Y.Add(1)
                F_TE.M(1).X.Add(14)
                F_TE.M(1).Y.Add(0)

            End If

        End If

        ' Done last, so that the leave checks above compare against the region of the previous POS
        ' call.
        If mode = "POS" Then
            cAktPos = cAkt
        End If
    End Sub

    Private Sub F__KeyPress(sender As Object, _
                            e As System.Windows.Forms.KeyPressEventArgs) _
                Handles Me.KeyPress
        ' Every typed character of the form goes through MeineSF as a "KEY" event.
        MeineSF("KEY", e.KeyChar)
    End Sub

    Private Sub C1StatusBar1_MouseClick(sender As Object, _
                                        e As System.Windows.Forms.MouseEventArgs) _
                Handles C1StatusBar1.MouseClick

        ' Clicks on the status bar send an empty cAkt, so they act on the region stored in MFCreg
        ' by earlier POS or MCL calls.
        MeineSF("MCL", "", e.Button)
    End Sub

    Private Sub C1StatusBar1_MouseDoubleClick(sender As Object, _
                                              e As System.Windows.Forms.MouseEventArgs) _
                Handles C1StatusBar1.MouseDoubleClick

        MeineSF("DCL", "", e.Button)
    End Sub

End Class
