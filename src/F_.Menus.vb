' Event handlers for the main form's menus and ribbon labels, together with the page-printing
' routine that some of them drive. Each ribbon label sends its own key to MeineSF on mouse enter
' and an empty key on leave. Most menu items log their path with LAdd. Some then go on only if
' F_Login.Ask returns a non-empty string, and then open or toggle another form. The legacy print
' items set the shared fields PageNB and PrintTyp before showing PrintPreviewDialog1, and
' PrintDocument1_PrintPage reads them to choose what to draw. New Test and CloseTest set the same
' three menu items' Enabled flags in opposite ways, and the remaining items run formatting,
' string, file and 3DES experiments whose output goes to T.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports System.Security.Cryptography

Partial Public Class F_
    Inherits System.Windows.Forms.Form

    '########################################################################################
    Private Sub RibbonLabel1_MouseEnter(sender As Object, e As EventArgs) Handles RibbonLabel1.MouseEnter
        ' Every label in this file follows the same pattern: on enter it sends its own key to
        ' MeineSF under "POS" with 0 as the third argument, and the matching leave handler sends
        ' an empty key with the same arguments.
        MeineSF("POS", "1", 0)
    End Sub


    Private Sub RibbonLabel1_MouseLeave(sender As Object, e As EventArgs) Handles RibbonLabel1.MouseLeave
        ' The empty key on leave clears what the enter handler set, so the pair must stay matched
        ' if either label is renamed or its key changes.
        MeineSF("POS", "", 0)
    End Sub


    '########################################################################################
    Private Sub RL_InpDev_MouseEnter_1(sender As Object, e As EventArgs) Handles RL_InpDev.MouseEnter
        ' This label's key is its name without the RL_ prefix, unlike the numbered keys used by
        ' the RibbonLabel handlers.
        MeineSF("POS", "InpDev", 0)
    End Sub


    Private Sub RL_InpDev_MouseLeave_1(sender As Object, e As EventArgs) Handles RL_InpDev.MouseLeave
        MeineSF("POS", "", 0)
    End Sub

    '########################################################################################
    Private Sub RibbonLabel3_MouseEnter_1(sender As Object, e As EventArgs) Handles RL_MpS.MouseEnter
        ' RL_MpS sends the key "3", not a key built from its own name, so anything listening for
        ' "3" depends on this handler.
        MeineSF("POS", "3", 0)
    End Sub


    Private Sub RibbonLabel3_MouseLeave_1(sender As Object, e As EventArgs) Handles RL_MpS.MouseLeave
        MeineSF("POS", "", 0)
    End Sub


    '################# file TestName #########################################################
    Private Sub RibbonLabel31_MouseEnter(sender As Object, e As EventArgs) Handles RibbonLabel31.MouseEnter
        ' Sends "31", the same number as the label that Timer2_Tick fills with the PC_Lab reading.
        MeineSF("POS", "31", 0)
    End Sub


    Private Sub RibbonLabel31_MouseLeave(sender As Object, e As EventArgs) Handles RibbonLabel31.MouseLeave
        MeineSF("POS", "", 0)
    End Sub


    '##################################################################################
    Private Sub RL_MS_MouseEnter(sender As Object, e As EventArgs) Handles RL_MS.MouseEnter
        ' Uses "MS" as its key, the same text as the flag tested in the recorded-file menu item.
        MeineSF("POS", "MS", 0)
    End Sub


    Private Sub RL_MS_MouseLeave(sender As Object, e As EventArgs) Handles RL_MS.MouseLeave
        MeineSF("POS", "", 0)
    End Sub


    '##################################################################
    Private Sub RL_ProgTime_MouseEnter(sender As Object, e As EventArgs) Handles RL_ProgTime.MouseEnter
        ' Sends "ProgTime" while the pointer is over RL_ProgTime.
        MeineSF("POS", "ProgTime", 0)
    End Sub


    Private Sub RL_ProgTime_MouseLeave(sender As Object, e As EventArgs) Handles RL_ProgTime.MouseLeave
        MeineSF("POS", "", 0)
    End Sub


    '##################################################################
    Private Sub RL_TraceInpDev_MouseEnter(sender As Object, e As EventArgs) Handles RL_TraceInpDev.MouseEnter
        ' Sends "TraceInpDev" while the pointer is over RL_TraceInpDev.
        MeineSF("POS", "TraceInpDev", 0)
    End Sub


    Private Sub RL_TraceInpDev_MouseLeave(sender As Object, e As EventArgs) Handles RL_TraceInpDev.MouseLeave
        MeineSF("POS", "", 0)
    End Sub


    '##################################################################
    Private Sub RL_Record_MouseEnter(sender As Object, e As EventArgs) Handles RL_Record.MouseEnter
        ' Sends "Record" while the pointer is over RL_Record.
        MeineSF("POS", "Record", 0)
    End Sub


    Private Sub RL_Record_MouseLeave(sender As Object, e As EventArgs) Handles RL_Record.MouseLeave
        MeineSF("POS", "", 0)
    End Sub

    '############ Liste STIL ################################################################################
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Draws one page for whichever legacy print item was chosen last, using PrintTyp (1
        ' results, 2 histogram, 3 calibration). All drawing after the unit change is in
        ' millimetres.
        Dim G As Graphics = e.Graphics
        G.PageUnit = GraphicsUnit.Millimeter
        ' PrintableArea is given in hundredths of an inch, which is why both sizes below are
        ' multiplied by 0.254 to get millimetres.
        Dim PA As RectangleF = PrintDocument1.DefaultPageSettings.PrintableArea
        If PA.IsEmpty Then PA = e.PageBounds ' Mono leaves PrintableArea empty
        ' Example: a width of 827 hundredths of an inch gives 827 × 0.254 = 210.06 mm.
        Dim PageWidth As Single = CSng(PA.Width * 0.254)
        Dim PageHeight As Single = CSng(PA.Height * 0.254)

        Dim LeftM As Single = 22
        Dim TopM As Single = 10
        Dim RightM As Single = 5
        ' With a 210 mm page, the printable width is 210 − 22 − 5 = 183 mm.
        Dim PrintableWidth As Single = PageWidth - LeftM - RightM
        ' The bottom margin reuses RightM, so 5 mm are taken from the bottom and 10 mm from the
        ' top.
        Dim PrintableHeight As Single = PageHeight - TopM - RightM
        Dim LeftX As Single = 0
        Dim TopY As Single
        Dim MyStringFormat As New StringFormat(StringFormatFlags.NoWrap)

        ' Moving the origin to the margin corner lets every helper draw from (0, 0). The clip
        ' below then stops anything from reaching past the right or bottom margin.
        G.TranslateTransform(LeftM, TopM)
        ' CInt rounds the millimetre sizes to whole numbers, so the clip can differ from the
        ' computed printable area by up to half a millimetre.
        G.SetClip(New Rectangle(0, 0, CInt(PrintableWidth), CInt(PrintableHeight)))

        'Grand-Header
        TopY = 0
        ' The header is drawn for every PrintTyp. The description and statistics blocks follow
        ' only for results and histogram pages.
        PrintHead(G, LeftX, TopY, MyStringFormat)  '############

        If PrintTyp = 1 Or PrintTyp = 2 Then
            ' Leaves a 3 mm gap before the next block.
            TopY += 3
            PrintTestDesc(G, LeftX, TopY, MyStringFormat)  '############

            TopY += 3
            PrintTestStat(G, LeftX, TopY, MyStringFormat, PrintableWidth)  '############
        End If

        If PrintTyp = 1 Then
            ' Only the results branch is given PageNB and the page event arguments.
            PrintResults(G, LeftX, TopY, MyStringFormat, PageNB, PrintableWidth, PrintableHeight, e)  '############
        ElseIf PrintTyp = 2 Then
            Dim x As Single = 1 '--> nicht Probe-Nr-Spalte drucken
            ' The right edge is the printable width truncated to whole millimetres, minus 1. For
            ' example, 183.06 mm gives 182.
            Dim bx As Single = Int(PrintableWidth) - 1
            ' The histogram is at most 100 mm tall and never goes past the printable height. For
            ' example, TopY = 40 with a height of 282 gives 140.
            Dim by As Single = Math.Min(TopY + 100, PrintableHeight)
            DrawHistogram(G, x, TopY, bx, by)
        ElseIf PrintTyp = 3 Then
            ' Calibration pages skip the description and statistics blocks and leave a 6 mm gap
            ' after the header instead.
            TopY += 6
            PrintCalib(G, LeftX, TopY, MyStringFormat, PrintableWidth)  '############
        End If
    End Sub


    '###############################################################################################################
    Sub SetTitle()
        ' Builds the window title from ProgrammVersion, the test name and ContinueVersion.
        Dim NoFileOpen As String = ""
        ' Only the check uses TestFile. The text shown when a test is open comes from Test_PF, so
        ' both must be set together for the title to be accurate.
        If TestFile = String.Empty Then NoFileOpen = "!!! no test-file activ !!!"
        If TestFile = String.Empty Then
            Text = ProgrammVersion & "     TestFile:    " & NoFileOpen & "     " & "(C." & ContinueVersion & ")"
        Else
            Text = ProgrammVersion & "     TestFile:    " & Test_PF & "     " & "(C." & ContinueVersion & ")"
        End If
    End Sub


    '#################### performance counter #####################################################################
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' The "#0.0" format keeps one decimal and at least one integer digit. For example, 12.345
        ' is shown as "12.3% " and 0.04 as "0.0% ".
        RibbonLabel31.Text = PC_Lab.NextValue.ToString("#0.0") & "% "
        RibbonLabel32.Text = PC_Tot.NextValue.ToString("#0.0") & "% "
    End Sub


    '##################################################################################################################
    Private Sub NewstartNewTestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewTestToolStripMenuItem.Click
        ' The logging line below runs whether or not Ask returns anything. The dialog opens only
        ' when Ask returns a non-empty string.
        Dim egal As String = F_Login.Ask("9", "Start New Test")
        LAdd("<File><old- new Test>")
        If Not egal = "" Then F_FD.ShowDialog1(True)
        ' The menu switches to the open-test state only if Test_PF is non-empty after the dialog.
        ' Cancelling with no test open leaves the menus unchanged.
        If Test_PF <> String.Empty Then
            NewTestToolStripMenuItem.Enabled = False
            CloseTestToolStripMenuItem.Enabled = True
            XxxxxTestToolStripMenuItem.Enabled = True
        End If
    End Sub


    '##################################################################################################################
    Private Sub CloseTestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseTestToolStripMenuItem.Click
        LAdd("<File><Close Test>")
        CloseTest()
    End Sub

    '##################################################################################################################
    Sub CloseTest()
        ' Both names are cleared before SetTitle, so the title shows the no-test warning at once.
        TestFile = ""
        Test_PF = ""
        SetTitle()

        ' After the file is closed, the standard data, results and graphics of the other forms are
        ' reset, so nothing from the closed test stays visible.
        F_FD.CloseTestFile()

        F_SM.SM_reset(F_SM.nScalaP, F_SM.nScalaV)
        F_TE.Delete_aRes()
        F_TE.GrafikClear()

        ' These three flags are the exact opposite of the ones the New Test handler sets, so only
        ' one of the two paths is available at a time.
        NewTestToolStripMenuItem.Enabled = True
        CloseTestToolStripMenuItem.Enabled = False
        XxxxxTestToolStripMenuItem.Enabled = False
    End Sub

    Private Sub ViewPrintExportHistogramToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ViewPrintExportHistogramToolStripMenuItem1.Click
        LAdd("<File><View-Print-Export Histogram>")
        ' The letter code passed to F_Show differs per menu item: "H", "S", "HS", and "HD" in the
        ' company-headers item.
        F_PV_Mea.F_Show("H")
    End Sub


    Private Sub ViewPrintExportSingleResultsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewPrintExportSingleResultsToolStripMenuItem.Click
        LAdd("<File><View-Print-Single-Results>")
        F_PV_Mea.F_Show("S")
    End Sub

    Private Sub ViewPrintExportHistogramSingleResultsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewPrintExportHistogramSingleResultsToolStripMenuItem.Click
        LAdd("<File><View-Print-Export Histogram Single Results>")
        F_PV_Mea.F_Show("HS")
    End Sub


    Private Sub ExportResultsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportResultsToolStripMenuItem.Click
        LAdd("<File><Export Results>")
        ' Export is handed straight to F_FD and is not gated by F_Login.Ask.
        F_FD.ExportData()
    End Sub


    '##################################################################################################################
    Private Sub PrintToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem1.Click
        LAdd("<File><Print Single Results (old)>")
        ' PageNB and PrintTyp must be set before ShowDialog, because the PrintPage handler reads
        ' them for every page the preview renders.
        PageNB = 1
        PrintTyp = 1
        PrintPreviewDialog1.StartPosition = FormStartPosition.Manual
        ' The preview is 1/2.4 of the working-area width and the full height. On a 1920-pixel-wide
        ' area that is 800 pixels wide.
        PrintPreviewDialog1.Size = New Point(Screen.PrimaryScreen.WorkingArea.Size.Width / 2.4, Screen.PrimaryScreen.WorkingArea.Size.Height) 'weite*hoche
        ' The preview sits 30 pixels right of this form but no further than the middle of the
        ' screen. For example, a form at x = 1200 on a 1920 area gives min(1230, 960) = 960.
        PrintPreviewDialog1.Location = New Point(Math.Min(Me.Location.X + 30, Screen.PrimaryScreen.WorkingArea.Size.Width / 2), 0) 'oben links
        PrintPreviewDialog1.ShowDialog()
    End Sub


    Private Sub PrintToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem2.Click
        LAdd("<File><Print Histogram>")
        PageNB = 1
        ' Same placement as the single-results preview, but PrintTyp 2 makes PrintPage draw the
        ' histogram.
        PrintTyp = 2
        PrintPreviewDialog1.StartPosition = FormStartPosition.Manual
        PrintPreviewDialog1.Size = New Point(Screen.PrimaryScreen.WorkingArea.Size.Width / 2.4, Screen.PrimaryScreen.WorkingArea.Size.Height)
        PrintPreviewDialog1.Location = New Point(Math.Min(Me.Location.X + 30, Screen.PrimaryScreen.WorkingArea.Size.Width / 2), 0)
        PrintPreviewDialog1.ShowDialog()
    End Sub


    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        LAdd("<File><exit>")
        ' Closing this form goes through its normal closing events.
        Me.Close()
    End Sub


    '##################################################################################################################
    Private Sub EditTestDescriptionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditTestDescriptionToolStripMenuItem.Click
        LAdd("<???-Test><edit test description>")
        ' False is passed where the New Test handler passes True, and this call is not gated by
        ' F_Login.Ask.
        F_FD.ShowDialog1(False)
    End Sub


    '###################F_TE###############################################################################################
    Private Sub XXXXXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles XXXXXToolStripMenuItem.Click
        LAdd("<???-Test><Test>")
        Test()
    End Sub

    Sub Test()
        ' A form must have TopLevel set to False before it can be given a Parent. Without this,
        ' the next line would throw.
        F_TE.TopLevel = False
        F_TE.Parent = Me
        F_TE.WindowState = FormWindowState.Normal
        ' The size is the client area minus the status bar's height, worked out once here. The
        ' anchors on the next line keep it following later resizes.
        F_TE.Size = New Size(Me.ClientSize.Width, Me.ClientSize.Height - Me.C1StatusBar1.Height)
        F_TE.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        F_TE.Show()
    End Sub


    '###############################################################################################
    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        ' The first argument to Ask is passed as given. A non-empty return is the only condition
        ' for opening the settings dialog.
        Dim egal As String = F_Login.Ask("2", "Call Settings Dialog")
        LAdd("<Tools><Settings>")
        If Not egal = "" Then F_Set.ShowDialogUser()
    End Sub


    '################################################################################################
    Private Sub ValidationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ValidationToolStripMenuItem.Click
        ' Same gate as Settings, with its own first argument. F_Cal opens modally.
        Dim egal As String = F_Login.Ask("4", "Call Calibration And Validation Dialog")
        LAdd("<Tools><Calibration and Validation>")
        If Not egal = "" Then F_Cal.ShowDialog()
    End Sub


    '##################################################################################################################
    Private Sub ViewPrintValidationCalibrationSheetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewPrintValidationCalibrationSheetToolStripMenuItem.Click
        LAdd("<Tools><View-Print Calibation Sheet>")
        ' This is the current calibration-sheet view. The item below still uses the in-form
        ' printing path with PrintTyp 3.
        F_PV_Cal.F_Show()
    End Sub


    '##################################################################################################################
    Private Sub PrintValidationcalibrationsheetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintValidationcalibrationsheetToolStripMenuItem.Click
        LAdd("<Tools><View-Print Calibation Sheet (Old)>")
        PageNB = 1
        ' PrintTyp 3 routes the PrintPage handler to PrintCalib.
        PrintTyp = 3
        PrintPreviewDialog1.StartPosition = FormStartPosition.Manual
        PrintPreviewDialog1.Size = New Point(Screen.PrimaryScreen.WorkingArea.Size.Width / 2.4, Screen.PrimaryScreen.WorkingArea.Size.Height) 'weite*hoche
        PrintPreviewDialog1.Location = New Point(Math.Min(Me.Location.X + 30, Screen.PrimaryScreen.WorkingArea.Size.Width / 2), 0) 'oben links
        PrintPreviewDialog1.ShowDialog()
    End Sub


    '###############################################################################################
    Private Sub LoginManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoginManagerToolStripMenuItem.Click
        Dim egal As String = F_Login.Ask("0", "Call Login Manager")
        LAdd("<Tools><Login Manager>")
        ' Show, not ShowDialog, so the login manager stays open alongside this form.
        If Not egal = "" Then F_LoginMan.Show()
    End Sub


    '###############################################################################################
    Private Sub ShowStandardManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowStandardManagerToolStripMenuItem.Click
        LAdd("<Tools><Standard Manager>")
        ' Opens the standard manager without going through F_Login.Ask.
        F_SM.ShowSM(False)
    End Sub


    '###############################################################################################
    Private Sub COMPortCheckToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COMPortCheckToolStripMenuItem.Click
        LAdd("<Tools><Com-Port-Check>")

        '## 20240704  Serial COM Port  #######################################
        SerialPort1.Close()
        ' The serial port is closed before the modal dialog opens, and ComOpen runs only after the
        ' dialog returns, so the port stays closed for as long as the dialog is shown.
        F_COM.ShowDialog()
        ComOpen()
    End Sub


    '###############################################################################################
    Private Sub BoardCheckAllSmallToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BoardCheckAllSmallToolStripMenuItem.Click
        LAdd("<Tools><Board-Check and Set Adress>")
        ' Delegates entirely to SetDeviceAdressNr.
        SetDeviceAdressNr()
    End Sub


    '##################################################################################################################
    Private Sub ADBoardChannelCheckToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ADBoardChannelCheckToolStripMenuItem.Click
        LAdd("<Tools><AD-Board Channel Check (only for old BT2>")
        ' Modal, unlike the continuous-reading form opened by the next item.
        F_AD_Check.ShowDialog()
    End Sub


    '##################################################################################################################
    Private Sub ADCardDauertestBT2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ADBoardToolStripMenuItem.Click
        LAdd("<Tools><AD-Board Uninterrupted Reading Test   (only for old BT2)>")
        ' Opened with Show, so it runs alongside this form.
        F_AD_Conv.Show()
    End Sub


    '##################################################################################################################
    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        LAdd("<Help><About>")
        ' Modal about box.
        FZ_AboutBox1.ShowDialog()
    End Sub


    '################################## Combo-Pic #################################################################
    Private Sub AboutCompanyHeadersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutCompanyHeadersToolStripMenuItem.Click
        LAdd("<Help><About Company Headers>")
        ' Reuses the measurement preview form with the "HD" code.
        F_PV_Mea.F_Show("HD")
    End Sub


    '################################################################################################
    Private Sub MessageStickerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MessageStickerToolStripMenuItem.Click
        '######### Eintrag in LOG ###########################################
        LAdd("<Help><Message Sticker>")
        ' If the sticker already has focus, a click hides it. Otherwise it is shown and focused,
        ' so clicking while focus is elsewhere brings it back instead of hiding it.
        Msg2.Visible = Not Msg2.ContainsFocus
        If Msg2.Visible Then Msg2.Focus()
    End Sub


    '################################################################################################
    Private Sub MeasuringsSecondToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MeasuringsSecondToolStripMenuItem.Click
        LAdd("<Help><Trace Speed>")
        ' Toggles Panel3 on each click.
        Panel3.Visible = Not Panel3.Visible
    End Sub


    '################################################################################################
    Private Sub PlayRecordedFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlayRecordedFileToolStripMenuItem.Click
        LAdd("<Help><Simmulation from Recorded File>")
        ' The player form opens only while MS is True. Otherwise the item only logs.
        If MS Then
            FZ_PlayRecord.Show()
        End If
    End Sub


    '################### Info-Tafel on/off #################################################
    Private Sub EnvironmentsInfosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnvironmentsInfosToolStripMenuItem.Click
        LAdd("<Help><Environments Infos>")
        ' Toggles the visibility of the environment info form.
        FZ_EnvironmentInfo.Visible = Not FZ_EnvironmentInfo.Visible
    End Sub


    '################################################################################################
    Private Sub WhatsNewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WhatsNewToolStripMenuItem.Click
        LAdd("<Help><Whats New>")
        ' Toggles the visibility of the what's-new form.
        FZ_WN.Visible = Not FZ_WN.Visible
    End Sub


    '#####################################################################################################
    Private Sub LoadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadToolStripMenuItem.Click
        ' The load, save and show items pass straight through to oINI and do not log.
        oINI.Open()
    End Sub


    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        oINI.Save()
    End Sub


    Private Sub ShowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowToolStripMenuItem.Click
        ' Shows oINI with the arguments 50 and 50.
        oINI.Show(50, 50)
    End Sub


    '###################################################################################################
    Private Sub TzFcaPressureToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TzFcaPressureToolStripMenuItem.Click
    End Sub


    '############################### Kepp BMCAD  Panel Ribbon on screen ########################
    Private Sub BMCADRibbonDauerhaftEinblendenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VoltageRibbonDauerhaftEinblendenToolStripMenuItem.Click
        ' This only ever sets the panel visible. This handler gives no way to hide it again.
        Panel2.Visible = True
    End Sub


    Private Sub EmpfangspufferRX2TracenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmpfangspufferRX2ToolStripMenuItem.Click
        ' Each click flips T.TraceRX2.
        T.TraceRX2 = Not T.TraceRX2
    End Sub


    Private Sub CommunicationTraceLenghtStatisticToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles LenghtStatisticToolStripMenuItem.Click
        ' Abgelöst aus T
        T.TraceSelect = 1
        ' The rulers below cover indices 0 to 96 in four rows. The last row runs 72 to 96, which
        ' matches the 97 entries cleared in the loop.
        T.Tsize(-1, 11)
        ' The two header rows mark twelve groups of eight, giving 96 numbered columns.
        T.P(0, " 1                     | 2                     | 3                     | 4                     | 5                     | 6                     | 7                     | 8                     | 9                     |10                     |11                     |12                     ")
        T.P(1, " 1  2  3  4  5  6  7  8| 1  2  3  4  5  6  7  8| 1  2  3  4  5  6  7  8| 1  2  3  4  5  6  7  8| 1  2  3  4  5  6  7  8| 1  2  3  4  5  6  7  8| 1  2  3  4  5  6  7  8| 1  2  3  4  5  6  7  8| 1  2  3  4  5  6  7  8| 1  2  3  4  5  6  7  8| 1  2  3  4  5  6  7  8| 1  2  3  4  5  6  7  8")
        T.P(4, Lineal(0, 23, 6))
        T.P(6, Lineal(24, 47, 6))
        T.P(8, Lineal(48, 71, 6))
        T.P(10, Lineal(72, 96, 6))

        ' T.First makes the Length entries get zeroed only the first time this item is used. Later
        ' clicks keep the counts that have built up.
        If Not T.First Then
            T.First = True
            For i = 0 To 96
                T.Length(i) = 0
            Next
        End If
    End Sub


    Private Sub BoardCheckToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BoardCheckToolStripMenuItem.Click
        ' Delegates to T.TraceSelect2Init.
        T.TraceSelect2Init()

    End Sub

    Private Sub ZahlInStringToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZahlInStringToolStripMenuItem.Click
        ' Five sample values are each formatted nine ways: in T.PC the first argument picks the
        ' row and i the column.
        Dim tstZahl() As Single = {0.08, 0.12, 1.2, 9.8, 11.5}
        For i As Byte = 0 To 4
            ' For 0.08, "   .000" gives "   .080", and replacing the zeros with spaces turns that
            ' into "   . 8 ".
            T.PC(0, i, tstZahl(i).ToString("   .000").Replace("0", " "))
            T.PC(1, i, tstZahl(i).ToString("   .###"))
            ' In .NET custom numeric formats 9 is not a digit placeholder, so it is copied as a
            ' literal character, unlike 0 and #.
            T.PC(2, i, tstZahl(i).ToString("   .999"))
            T.PC(3, i, tstZahl(i).ToString("  0.000").Replace("0", " "))
            ' For 0.08, "#" drops the leading zero, giving "  .08".
            T.PC(4, i, tstZahl(i).ToString("  #.###"))
            T.PC(5, i, tstZahl(i).ToString("  9.999"))
            T.PC(6, i, tstZahl(i).ToString(" 00.000").Replace("0", " "))
            T.PC(7, i, tstZahl(i).ToString(" ##.###"))
            T.PC(8, i, tstZahl(i).ToString(" 99.999"))
        Next
    End Sub

    Private Sub ValueAusStringToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ValueAusStringToolStripMenuItem.Click
        ' Val skips blanks and stops at the first character that cannot belong to a number, here
        ' "[", so this gives 23.45.
        T.Z(Val("23.45 [kPa] Sensor Range"))
    End Sub

    Private Sub SubsstringToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SubsstringToolStripMenuItem.Click
        Dim A1 As String = "123456789"
        ' The results are "1234", "2345" and "3456". Right then gives "6789", and PadRight(4)
        ' leaves the nine-character string unchanged because it is already longer than 4.
        T.P(0, A1.Substring(0, 4))
        T.P(1, A1.Substring(1, 4))
        T.P(2, A1.Substring(2, 4))
        T.P(3, Strings.Right(A1, 4))
        T.P(4, A1.PadRight(4))
    End Sub

    Private Sub TraceWindowVisibleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TVisibleToolStripMenuItem.Click
        T.Visible = Not T.Visible
    End Sub

    Private Sub TraceTestToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TraceTestToolStripMenuItem1.Click
        ' Calls T.PS2L, then writes "qwe" to row 11 a hundred times.
        T.PS2L()
        For i As Integer = 1 To 100
            T.P(11, "qwe")
        Next
    End Sub

    Private Sub ExplorerAmInstallationsortÖffnenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExplorerAmInstallationsortÖffnenToolStripMenuItem.Click
        ' Opens Windows Explorer on the folder the application runs from.
        Process.Start("explorer.exe", My.Application.Info.DirectoryPath)
    End Sub

    Private Sub ShowToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ShowToolStripMenuItem1.Click
        ' LShow and LReadShow below are both handed to X_M_Logging.
        X_M_Logging.LShow()
    End Sub

    Private Sub ReadShowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReadShowToolStripMenuItem.Click
        X_M_Logging.LReadShow()
    End Sub

    Private Sub SendeXbytesY(sender As Object, e As EventArgs) Handles SendeXBytesYToolStripMenuItem.Click
        ' This item and the benchmark item below both toggle the same F_Bench form.
        F_Bench.Visible = Not F_Bench.Visible
    End Sub

    Private Sub FehlerBewusstErzeugenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FehlerBewusstErzeugenToolStripMenuItem.Click
        Dim A() As String = {"qwert", "asdfg", "yxcvb"}
        ' The array holds indices 0 to 2 only, so A(3) throws IndexOutOfRangeException, which is
        ' not caught here.
        T.Z(A(3))
    End Sub

    Private Sub BenchmarkTestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BenchmarkTestToolStripMenuItem.Click
        F_Bench.Visible = Not F_Bench.Visible
    End Sub

    Private Sub CultureInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CultureInfoToolStripMenuItem.Click
        ' Only ever shows X_F_SysInfos. Clicking again does not hide it.
        X_F_SysInfos.Visible = True
    End Sub

    Private Sub FormatCheckToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FormatCheckToolStripMenuItem.Click
        ' The first line is a column ruler. {0,6} sets a minimum width of 6, and a longer argument
        ' is not cut, so the second line is "qwert:abcdefghijklmn".
        T.Z(String.Format("01234567890123456789"))
        T.Z(String.Format("qwert:{0,6}", "abcdefghijklmn"))
    End Sub

    Private Sub PrintTestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintTestToolStripMenuItem.Click
        ' Opens F_DT modally.
        F_DT.ShowDialog()
    End Sub

    Private Sub VerschlüsselungTestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VerschlüsselungTestToolStripMenuItem.Click
        ' Runs AES.Main.
        AES.Main()
    End Sub

    Private Sub EncryptDecryptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EncryptDecryptToolStripMenuItem.Click
        ' Create a new instance of the C_3DES class with a password
        Dim triple As New C_3DES("<password>")

        ' Enter the data to be encrypted
        Dim plainText = InputBox("Enter the plain text:")

        ' Encrypt the data
        Dim cipherText = triple.EncryptData(plainText)
        ' The path is OthersPath with the file name appended directly, so OthersPath must end with
        ' a separator. This file is what the decrypt item reads.
        System.IO.File.WriteAllText($"{OthersPath}cipherText.txt", cipherText)

        ' Display the plain text and the encrypted data
        T.Z("Text vor der Encryption : " + plainText)
        ' Plaintext and ciphertext are both written to T before decryption is tried, so they
        ' appear even if decryption fails.
        T.Z("Text nach der Encryption: " + cipherText)

        ' Decrypt the data
        Try
            ' Decrypts with the same C_3DES instance that encrypted, so the round trip uses one
            ' password.
            T.Z("Text nach der Decryption: " + triple.DecryptData(cipherText))
        Catch ex As CryptographicException
            MsgBox("The data could not be decrypted.")
        End Try
    End Sub

    Private Sub DecryptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DecryptToolStripMenuItem.Click
        'Strings im EncryptDecrypt ermitteln
        Dim Str As String
        ' The encrypt-and-decrypt item must have been run first to create this file. The read sits
        ' outside the Try, and only CryptographicException is caught there.
        Str = IO.File.ReadAllText($"{OthersPath}cipherText.txt")
        Dim Str2 As String
        'Passwort eingeben
        Str2 = InputBox("Enter the password:")
        ' The password typed in builds the C_3DES instance. If decryption with it raises
        ' CryptographicException, the message box below is shown.
        Dim triple As New C_3DES(Str2)
        ' Decrypt the data
        Try
            T.Z("Text nach der Decryption: " + triple.DecryptData(Str))
        Catch ex As CryptographicException
            MsgBox("The data could not be decrypted with the password.")
        End Try
    End Sub

    Private Sub SplitVbcrlfTestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SplitVbcrlfTestToolStripMenuItem1.Click
        Dim Str As String
        Dim triple As New C_3DES("<password>")
        Str = "qwert" + ControlChars.CrLf + "asdf" + ControlChars.CrLf + "yxc"
        ' The text is encrypted and decrypted again, and then split, to check that the CR LF pairs
        ' come through the round trip.
        Dim strenc = triple.EncryptData(Str)
        Dim strdec = triple.DecryptData(strenc)

        Dim dataArray As String()
        ' Removing the LF characters and splitting on CR turns "qwert CR LF asdf CR LF yxc" into
        ' three parts, so the length shown is 3.
        dataArray = strdec.Replace(ControlChars.Lf, "").Split(ControlChars.Cr)
        T.Z(String2Hex3(Str))
        T.Z(String2Hex3(strenc))
        T.Z(String2Hex3(strdec))
        T.Z(dataArray.Length)
        ' The loop counts from 1 and indexes with i − 1, so it visits every element exactly once.
        For i As Integer = 1 To dataArray.Length
            T.Z(String2Hex3(dataArray(i - 1)))
        Next

    End Sub

    Private Sub DateiLesenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DateiLesenToolStripMenuItem.Click
        ' The dialog opens in TestPath with an empty file name. Nothing is read unless the user
        ' confirms with OK.
        Dim file = New OpenFileDialog With {.InitialDirectory = TestPath, .FileName = ""}
        If file.ShowDialog() = DialogResult.OK Then

            Dim Str As String
            Str = System.IO.File.ReadAllText(file.FileName)
            ' Only CR LF pairs are removed. A lone CR or LF stays in the text and is counted in
            ' the length shown.
            Str = Str.Replace(ControlChars.CrLf, "")
            T.Z(file.FileName)
            T.Z(Str.Length)
            T.Z(Str)

        End If
    End Sub

    '#####################################################################################
    Private Sub ArrayDimensionenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArrayDimensionenToolStripMenuItem.Click
        Dim strArr() As String = New String() {}
        ' ReDim Preserve on the empty array gives a length of 1, and its only element is Nothing.
        ReDim Preserve strArr(0)
        T.Z(strArr.Length)
        T.Z(strArr(0))
    End Sub
End Class
