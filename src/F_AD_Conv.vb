''' <summary>
''' Polls the 16 analog inputs of an AD converter through LIBAD4 on a timer that re-arms itself,
''' shows each voltage and its min-max spread in labels, and plots the readings into 16 C1Chart
''' series. The handle ADH is shared by DeviceOpen, BMC_AD_Open, Timer1_Tick, ReadAll and the
''' closing handler; while it is negative, each tick draws sine test data on channels 0-3 instead of
''' reading. Load must fill the control arrays before anything indexes them, and C1Chart1_init must
''' create the series M before DrawChart adds points. Autoscaling keeps running limits in Max and
''' Min and writes them into the axis text boxes, whose TextChanged handlers then move the chart
''' axes.
''' </summary>
Public Class F_AD_Conv

    ''' <summary>
    ''' Declared without a type, so it is an Object; Load shows it as the window title.
    ''' </summary>
    Dim Versionsinfo = "Analog-In 4 PCI-Base AD-Converter     Version: 230121" '(Version das Konverters angeben)

    ''' <summary>
    ''' CB_Chart, L_Val and L_A are indexed by channel 0-15 and are filled in Load, so code that
    ''' indexes them relies on Load having run first.
    ''' </summary>
    Dim CB_Chart(15) As CheckBox

    Dim L_Val(15) As Label
    Dim L_A(15) As Label

    Dim CounterLoop As Long = 0
    ''' <summary>
    ''' Counts each channel attempt, 16 per loop, not each ad_analog_in call, since each channel is
    ''' read twice.
    ''' </summary>
    Dim CounterReadings As Long = 0
    Dim CounterReadError As Long = 0
    Dim StartZeit As Date
    Dim RunningSince As TimeSpan

    ''' <summary>
    ''' Holds seconds since midnight from when the form is built, so the first loop's
    ''' TimeBetweenLoop is measured from form creation.
    ''' </summary>
    Dim TimeStartLastLoop As Double = DateAndTime.Timer
    Dim TimeStartThisLoop As Double
    Dim TimeBetweenLoop As Double
    ''' <summary>
    ''' TimeBetweenLoopAv and TimeConversationAv add up 20 loops, counted by AvCounter, before they
    ''' are shown and cleared.
    ''' </summary>
    Dim TimeBetweenLoopAv As Double
    Dim TimeConversation As Double
    Dim TimeConversationAv As Double
    Dim AvCounter As Byte = 0

    Dim M(15) As C1.Win.C1Chart.ChartDataSeries 'Feldindex 0-15 = 16 Felder

    Dim StartChart As Date
    Dim ChartTime As TimeSpan
    Dim ChartSecMax As Integer

    ''' <summary>
    ''' Max starts far below and Min far above the expected readings, so the first autoscaled value
    ''' sets both limits.
    ''' </summary>
    Dim Max As Single = -24
    Dim Min As Single = 24
    Dim ChartSim(2) As Single
    Dim ChartReset As Boolean = False

    ''' <summary>
    ''' Only elements 1 to 3 are written, by the simulation branch of Timer1_Tick.
    ''' </summary>
    Dim Chart(3) As Single
    ''' <summary>
    ''' Starts at 0 and becomes -1 when ad_open fails; any negative value switches Timer1_Tick to
    ''' simulated data.
    ''' </summary>
    Public ADH As Integer = 0
    Public Errno As Integer

    Dim ListBoxErrorLimit As Integer = 100

    Dim DecimalPoints As String = "##0.000"
    ''' <summary>
    ''' MinMax(0, i) holds the lowest and MinMax(1, i) the highest voltage of channel i. Both start
    ''' at 0, so until B_zero is pressed the spread also covers 0: readings of 2.1 and 2.3 give a
    ''' spread of 2.3, not 0.2.
    ''' </summary>
    Dim MinMax(1, 15) As Single

    ''' <summary>
    ''' Counts read errors toward NUD_AutoReOpen; a good read does not reset it, so errors add up
    ''' across successful readings.
    ''' </summary>
    Dim CounterAutoReOpen As Integer = 0
    Dim z As Integer = 0

    ''' <summary>
    ''' voltage and readsuccess receive the outputs of ad_analog_in and are shared by Timer1_Tick
    ''' and ReadAll.
    ''' </summary>
    Dim voltage As Single
    Dim readsuccess As Integer

    Private Sub F_AD_Conv_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'add elements
        CB_Chart(0) = CB_Chart00
        CB_Chart(2) = CB_Chart02
        CB_Chart(3) = CB_Chart03
        CB_Chart(1) = CB_Chart01
        CB_Chart(4) = CB_Chart04
        CB_Chart(5) = CB_Chart05
        CB_Chart(6) = CB_Chart06
        CB_Chart(7) = CB_Chart07
        CB_Chart(8) = CB_Chart08
        CB_Chart(9) = CB_Chart09
        CB_Chart(10) = CB_Chart10
        CB_Chart(11) = CB_Chart11
        CB_Chart(12) = CB_Chart12
        CB_Chart(13) = CB_Chart13
        CB_Chart(14) = CB_Chart14
        CB_Chart(15) = CB_Chart15

        L_Val(0) = L_Val00
        L_Val(1) = L_Val01
        L_Val(2) = L_Val02
        L_Val(3) = L_Val03
        L_Val(4) = L_Val04
        L_Val(5) = L_Val05
        L_Val(6) = L_Val06
        L_Val(7) = L_Val07
        L_Val(8) = L_Val08
        L_Val(9) = L_Val09
        L_Val(10) = L_Val10
        L_Val(11) = L_Val11
        L_Val(12) = L_Val12
        L_Val(13) = L_Val13
        L_Val(14) = L_Val14
        L_Val(15) = L_Val15

        L_A(0) = L_A00
        L_A(1) = L_A01
        L_A(2) = L_A02
        L_A(3) = L_A03
        L_A(4) = L_A04
        L_A(5) = L_A05
        L_A(6) = L_A06
        L_A(7) = L_A07
        L_A(8) = L_A08
        L_A(9) = L_A09
        L_A(10) = L_A10
        L_A(11) = L_A11
        L_A(12) = L_A12
        L_A(13) = L_A13
        L_A(14) = L_A14
        L_A(15) = L_A15

        ' In the "WT" setup channels 0-10 are relabelled and 11-15 unchecked. The CheckedChanged
        ' restyle has no effect yet, because C1Chart1_Style skips its work until the series exist.
        If LabTest.Contains("WT") Then
            L_LCH00.Text = "Hanger  1"
            L_LCH01.Text = "Hanger  2"
            L_LCH02.Text = "Hanger  3"
            L_LCH03.Text = "Hanger  4"
            L_LCH04.Text = "Hanger  5"
            L_LCH05.Text = "Hanger  6"
            L_LCH06.Text = "Hanger  7"
            L_LCH07.Text = "Hanger  8"
            L_LCH08.Text = "Hanger  9"
            L_LCH09.Text = "Hanger 10"
            L_LCH10.Text = "Voltage Plate"
            L_LCH11.Text = ""
            L_LCH12.Text = ""
            L_LCH13.Text = ""
            L_LCH14.Text = ""
            L_LCH15.Text = ""
            CB_Chart11.Checked = False
            CB_Chart12.Checked = False
            CB_Chart13.Checked = False
            CB_Chart14.Checked = False
            CB_Chart15.Checked = False
        End If

        Me.Text = Versionsinfo
        L_Speicherort.Text = My.Application.Info.DirectoryPath
        L_Assemblyname.Text = My.Application.Info.AssemblyName

        ' DLLcheck runs before LIBAD4exists is tested here and in DeviceOpen.
        DLLcheck()

        If LIBAD4exists = True Then 'Does the LIBAD dll exists in folder of Assemblies?
            ' The timer is started before DeviceOpen and chart setup, but a tick cannot fire until
            ' Load returns, because both run on the UI thread.
            Timer1.Enabled = True
        End If

        DeviceOpen()

        StartChart = Now
        StartZeit = Now
        L_StartedAt.Text = StartZeit

        ' Runs last, so the axes are set from the text box values after the form has loaded them.
        C1Chart1_init()

    End Sub

    ''' <summary>
    ''' Clearing and then adding 16 series keeps M(i) matched to series index i. Style and axis
    ''' limits are then applied to the fresh series.
    ''' </summary>
    Private Sub C1Chart1_init() '.....reset - clear - datasets and skales

        C1Chart1.ChartGroups(0).ChartData.SeriesList.Clear()
        'Weiter datasets der Grafik hinzufügen
        For i As Int16 = 0 To 15
            M(i) = C1Chart1.ChartGroups(0).ChartData.SeriesList.AddNewSeries()
        Next

        C1Chart1_Style()

        TB_ChartVE()
        TB_ChartVS()
        TB_ChartTi()

    End Sub

    Private Sub TB_ChartVE() 'Voltage End
        ' Val reads a leading number with '.' as the decimal separator whatever the culture and
        ' gives 0 for text that is not a number; this is why DrawChart swaps ',' for '.'.
        C1Chart1.ChartArea.AxisY.Max = Val(TB_ChartVoltageMax.Text)
    End Sub
    Private Sub TB_ChartVS() 'Voltage Start
        C1Chart1.ChartArea.AxisY.Min = Val(TB_ChartVoltageMin.Text)
    End Sub
    Private Sub TB_ChartTi() 'Time
        C1Chart1.ChartArea.AxisX.Min = 0
        ' The X axis runs in seconds from 0. DrawChart clears all series once the elapsed chart
        ' time passes this maximum.
        C1Chart1.ChartArea.AxisX.Max = Val(TB_ChartTime.Text)
    End Sub

    ''' <summary>
    ''' Closes whatever ADH holds, even -1 or the initial 0, then opens by the device name and logs
    ''' the handle or errno. It is called from Load, on every keystroke in TB_Devicename, from
    ''' B_CloseReopen and by the auto re-open.
    ''' </summary>
    Private Sub DeviceOpen()

        If LIBAD4exists = True Then 'Does the LIBAD dll exists in folder of Assemblies?

            LIBAD4.LIBAD.ad_close(ADH)

            ADH = LIBAD4.LIBAD.ad_open(TB_Devicename.Text)
            Errno = LIBAD4.LIBAD.errno

            ' Only -1 is logged as a failure here, while Timer1_Tick treats any negative handle as
            ' no device.
            If ADH = -1 Then
                LB_Event.Items.Add("Close + ReOpen: " & TB_Devicename.Text & ": failed = " & Errno.ToString)
            Else
                LB_Event.Items.Add("Close + ReOpen: " & TB_Devicename.Text & ": handle = " & ADH.ToString)
            End If

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick

        Dim i As Byte
        Dim range As Byte = NUD_range.Value

        ' Turning the timer off during the work and on again at the end restarts the interval.
        ' TB_WaitingTime therefore sets the pause after each loop's work, not a fixed period.
        Timer1.Enabled = False

        ' Errno is refreshed here but not logged.
        If CB_OpenEveryLoop.Checked Then
            LIBAD4.LIBAD.ad_close(ADH)
            ADH = LIBAD4.LIBAD.ad_open(TB_Devicename.Text)
            Errno = LIBAD4.LIBAD.errno
        End If


        RunningSince = Now - StartZeit
        L_RunningSince.Text = GetRunningSince()

        CounterLoop += 1
        L_CounterLoop.Text = CounterLoop.ToString
        L_CounterReadings.Text = CounterReadings.ToString

        TimeStartThisLoop = DateAndTime.Timer
        ' Seconds between loop starts, shown in milliseconds; 0.25 s shows as 250.
        TimeBetweenLoop = TimeStartThisLoop - TimeStartLastLoop
        TimeStartLastLoop = TimeStartThisLoop
        L_TimeToNextLoop.Text = Microsoft.VisualBasic.Format(TimeBetweenLoop * 1000, "###0")

        If ADH < 0 Then 'kann im 2sec.Takt ein AD-Converter erzeugen, der aber nicht angeschlossen ist

            ' Each sine ranges from -0.5 to 1.5 and channel 0 plots their sum. At ChartTime 0
            ' every value is 0.5, so channel 0 shows 1.5.
            Chart(1) = 0.5 + Math.Sin(ChartTime.TotalSeconds / 1.2)
            Chart(2) = 0.5 + Math.Sin(ChartTime.TotalSeconds / 3.4)
            Chart(3) = 0.5 + Math.Sin(ChartTime.TotalSeconds / 5.6)
            DrawChart(0, Chart(1) + Chart(2) + Chart(3))
            DrawChart(1, Chart(1))
            DrawChart(2, Chart(2))
            DrawChart(3, Chart(3))

        Else

            For i = 0 To 15

                CounterReadings += 1

                ' LIBAD4 channels are numbered from 1, so array index i reads channel i + 1.
                readsuccess = LIBAD4.LIBAD.ad_analog_in(ADH, i + 1, CByte(range), voltage) 'Read of AD-Converter
                ' The second call overwrites both result and voltage, so only the second read is
                ' used.
                readsuccess = LIBAD4.LIBAD.ad_analog_in(ADH, i + 1, CByte(range), voltage) ' zweimalige lesung um Caching test und Übertragungsfehler zu überstehen

                If readsuccess = 0 Then
                    If voltage < MinMax(0, i) Then
                        MinMax(0, i) = voltage
                    End If
                    If voltage > MinMax(1, i) Then
                        MinMax(1, i) = voltage
                    End If
                    DrawChart(i, voltage)
                    ' The spread is always shown with five decimals, independent of DecimalPoints.
                    L_A(i).Text = (MinMax(1, i) - MinMax(0, i)).ToString("##0.00000") 'Volt (A-D Converter liefert volt)
                    L_Val(i).Text = voltage.ToString(DecimalPoints)
                Else
                    L_Val(i).Text = "Error"
                    CounterReadError += 1
                    L_NumberOfReadErrors.Text = CounterReadError.ToString
                    ' Only the first ListBoxErrorLimit read errors are logged.
                    If CounterReadError <= ListBoxErrorLimit Then
                        ' Logs running time / LIBAD4 error code / reading count.
                        LB_Event.Items.Add(GetRunningSince() & " / " & readsuccess.ToString & " / " & CounterReadings.ToString)
                    End If

                    ' With NUD_AutoReOpen at 3, every third error reopens the device. This can
                    ' happen in the middle of the channel loop, so the remaining channels are read
                    ' with the new handle.
                    If NUD_AutoReOpen.Value > 0 Then 'Auto Re-Open wen Reading-error
                        CounterAutoReOpen += 1
                        If CounterAutoReOpen >= NUD_AutoReOpen.Value Then
                            DeviceOpen()
                            CounterAutoReOpen = 0
                        End If
                    End If


                End If
            Next

        End If

        ' Time spent inside this tick, from loop start to after the channel reads.
        TimeConversation = DateAndTime.Timer - TimeStartThisLoop
        L_TimeForConvert.Text = Microsoft.VisualBasic.Format(TimeConversation * 1000, "###0")

        TimeBetweenLoopAv += TimeBetweenLoop
        TimeConversationAv += TimeConversation
        AvCounter += 1
        If AvCounter >= 20 Then
            ' The sum of 20 loops in seconds times 50 equals the average in milliseconds: 20 loops
            ' of 0.1 s add up to 2.0, which shows as 100.
            L_TimeToNextLoopAv.Text = (TimeBetweenLoopAv * 50).ToString("###0")
            L_TimeForConvertAv.Text = (TimeConversationAv * 50).ToString("###0")
            TimeBetweenLoopAv = 0
            TimeConversationAv = 0
            AvCounter = 0
        End If

        If CB_CloseEveryLoop.Checked Then
            ' ADH keeps the closed handle's value, so the next tick still takes the read branch
            ' unless CB_OpenEveryLoop reopens first.
            LIBAD4.LIBAD.ad_close(ADH)
        End If

        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Autoscale only follows checked channels and widens a limit once a value comes within 2 mV of
    ''' it. Voltage 1.2345 against Max -24 gives Int(1238.5)/1000 = 1.238; voltage -0.5 against Min
    ''' 24 gives Int(-504)/1000 = -0.504. Writing the text box moves the axis through its
    ''' TextChanged handler, and the ',' swap keeps Val from stopping at a culture decimal comma.
    ''' </summary>
    Private Sub DrawChart(ByVal i As Byte, ByVal voltage As Single)

        If CB_AutoScale.Checked Then
            If CB_Chart(i).Checked Then
                If voltage > Max - 0.002 Then
                    Max = Int((voltage + 0.004) * 1000) / 1000
                    TB_ChartVoltageMax.Text = Replace(Max.ToString, ",", ".")
                End If
                If voltage < Min + 0.002 Then
                    Min = Int((voltage - 0.004) * 1000) / 1000
                    TB_ChartVoltageMin.Text = Replace(Min.ToString, ",", ".")
                End If
            End If
        End If

        M(i).Y.Add(voltage)
        ' X takes the ChartTime left by the previous call, because ChartTime is only refreshed
        ' after the point is added.
        M(i).X.Add(ChartTime.TotalSeconds)

        ChartTime = Now - StartChart

        ' An overrun of the axis or a B_Reset request restarts the time base and clears all 16
        ' series together, so every channel refills from the same start.
        If (ChartTime.TotalSeconds > C1Chart1.ChartArea.AxisX.Max) Or ChartReset Then 'Max value of Ending of Skale

            ChartReset = False

            StartChart = Now
            ChartTime = Now - StartChart

            'die folgende Zeile initialisiert alle Kanäle gleichzeitig, so dass jeder Kanal neu beginnt (Grafik-Puffer gleich viel gefüllt)
            For i = 0 To 15
                M(i).X.Clear()
                M(i).Y.Clear()
            Next

        End If
    End Sub

    ''' <summary>
    ''' Has no return type, so it returns an Object; 1 day 2 h 3 min 4 s gives "1 - 02:03:04".
    ''' </summary>
    Private Function GetRunningSince()
        Return RunningSince.Days.ToString("#0 - ") &
            RunningSince.Hours.ToString("00:") &
            RunningSince.Minutes.ToString("00:") &
            RunningSince.Seconds.ToString("00")
    End Function

    Private Sub C1Chart1_Style()
        ' Does nothing before C1Chart1_init has created the series. Unchecked channels hide line
        ' and symbols, but DrawChart still collects their data.
        If M(0) IsNot Nothing Then
            For i = 0 To 15
                If CB_Chart(i).Checked = True Then
                    If CB_Dot.Checked Then
                        M(i).LineStyle.Pattern = C1.Win.C1Chart.LinePatternEnum.None
                        M(i).SymbolStyle.Shape = C1.Win.C1Chart.SymbolShapeEnum.Circle
                    Else
                        M(i).LineStyle.Pattern = C1.Win.C1Chart.LinePatternEnum.Solid
                        M(i).SymbolStyle.Shape = C1.Win.C1Chart.SymbolShapeEnum.None
                    End If
                    M(i).LineStyle.Thickness = Convert.ToInt32(NUD_ThicknessGraf.Value)
                    M(i).SymbolStyle.Size = Convert.ToInt32(NUD_ThicknessGraf.Value)
                Else
                    M(i).LineStyle.Pattern = C1.Win.C1Chart.LinePatternEnum.None
                    M(i).SymbolStyle.Shape = C1.Win.C1Chart.SymbolShapeEnum.None
                End If
            Next
        End If
    End Sub

    Private Sub CB_Dot_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Dot.CheckedChanged
        C1Chart1_Style()
    End Sub

    Private Sub NUD_ThicknessGraf_ValueChanged(sender As Object, e As EventArgs) Handles NUD_ThicknessGraf.ValueChanged
        C1Chart1_Style()
    End Sub

    Private Sub TB_WaitingTime_TextChanged(sender As Object, e As EventArgs) Handles TB_WaitingTime.TextChanged
        ' Text that is not a number gives 0, so only a positive value changes the interval.
        Dim Intervall As Integer = Val(TB_WaitingTime.Text)
        If Intervall > 0 Then Timer1.Interval = Intervall
    End Sub

    Private Sub TB_Devicename_TextChanged(sender As Object, e As EventArgs) Handles TB_Devicename.TextChanged

        ' Reopens on every keystroke, so partly typed names produce failed opens in the event
        ' list.
        DeviceOpen()

    End Sub

    Private Sub L_Speicherort_Click(sender As Object, e As EventArgs) Handles L_Speicherort.Click
        Process.Start("explorer.exe", My.Application.Info.DirectoryPath)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Pauses or resumes polling; a tick cannot be running meanwhile because both run on the UI
        ' thread.
        Timer1.Enabled = Not Timer1.Enabled
    End Sub

    ''' <summary>
    ''' Clicking the last channel's value label switches every value label between 3 and 5 decimals.
    ''' </summary>
    Private Sub L_Val15_Click(sender As Object, e As EventArgs) Handles L_Val15.Click
        If DecimalPoints = "##0.000" Then
            DecimalPoints = "##0.00000"
        Else
            DecimalPoints = "##0.000"
        End If
    End Sub

    Private Sub B_zero_Click(sender As Object, e As EventArgs) Handles B_zero.Click

        Dim i As Byte
        For i = 0 To 15
            ' Extreme start values make the next good reading set both the minimum and the
            ' maximum, so the spread restarts at 0.
            MinMax(0, i) = 1000000
            MinMax(1, i) = -1000000
        Next

    End Sub

    Private Sub B_CloseReopen_Click(sender As Object, e As EventArgs) Handles B_CloseReopen.Click
        DeviceOpen()
    End Sub

    Private Sub TB_ChartVoltageEnd_TextChanged(sender As Object, e As EventArgs) Handles TB_ChartVoltageMax.TextChanged
        TB_ChartVE()
    End Sub

    Private Sub TB_ChartVoltageStart_TextChanged(sender As Object, e As EventArgs) Handles TB_ChartVoltageMin.TextChanged
        TB_ChartVS()
    End Sub

    Private Sub TB_ChartTime_TextChanged(sender As Object, e As EventArgs) Handles TB_ChartTime.TextChanged
        TB_ChartTi()
    End Sub

    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CB_ChartAll.Click
        For i = 0 To 15
            ' Each assignment raises CheckedChanged, so C1Chart1_Style may run up to 16 times.
            CB_Chart(i).Checked = CB_ChartAll.Checked
        Next
    End Sub

    Private Sub CB_AutoSkale_Click(sender As Object, e As EventArgs) Handles CB_AutoScale.Click
        If CB_AutoScale.Checked Then
            ' Resetting the limits lets the next readings of checked channels rebuild the Y range
            ' from scratch.
            Max = -24
            Min = 24
        End If
    End Sub

    Private Sub B_Reset_Click(sender As Object, e As EventArgs) Handles B_Reset.Click
        ' The flag is used and cleared by the next DrawChart call.
        ChartReset = True
    End Sub

    Private Sub CB_Chart00_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Chart15.CheckedChanged, CB_Chart14.CheckedChanged, CB_Chart13.CheckedChanged, CB_Chart12.CheckedChanged, CB_Chart11.CheckedChanged, CB_Chart10.CheckedChanged, CB_Chart09.CheckedChanged, CB_Chart08.CheckedChanged, CB_Chart07.CheckedChanged, CB_Chart06.CheckedChanged, CB_Chart05.CheckedChanged, CB_Chart04.CheckedChanged, CB_Chart03.CheckedChanged, CB_Chart02.CheckedChanged, CB_Chart01.CheckedChanged, CB_Chart00.CheckedChanged
        C1Chart1_Style()
    End Sub

    Private Sub B_10V_Click(sender As Object, e As EventArgs) Handles B_10V.Click
        ' Static locals keep the toggle state and the saved axis texts across clicks. Min and Max
        ' are set too, so later autoscaling starts from the fixed -0.3 to 10.3 range.
        Static RMinMAx As Boolean = True
        Static SavedMin As String
        Static SavedMax As String

        If RMinMAx = True Then
            SavedMin = TB_ChartVoltageMin.Text
            SavedMax = TB_ChartVoltageMax.Text
            Me.Min = -0.3
            Me.Max = 10.3
            TB_ChartVoltageMin.Text = "-0.3"
            TB_ChartVoltageMax.Text = "10.3"
            RMinMAx = False
        Else
            TB_ChartVoltageMin.Text = SavedMin
            TB_ChartVoltageMax.Text = SavedMax
            Me.Min = Val(SavedMin)
            Me.Max = Val(SavedMax)
            RMinMAx = True
        End If
    End Sub

    Private Sub F_AD_Conv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        If MsgBox("Realy close this window?", vbOKCancel) = vbOK Then
            ' Only a valid handle is closed, and only with the driver there; Cancel keeps the form open.
            If ADH >= 0 And LIBAD4exists Then
                LIBAD4.LIBAD.ad_close(ADH)
            End If
        Else
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Does the same close and reopen as DeviceOpen but reports a failure in a message box, which
    ''' Msg = False suppresses, instead of logging it.
    ''' </summary>
    Public Sub BMC_AD_Open(Optional Msg As Boolean = True)

        If LIBAD4exists = True Then 'Does the LIBAD dll exists in folder of Assemblies?

            LIBAD4.LIBAD.ad_close(ADH)
            ADH = LIBAD4.LIBAD.ad_open(TB_Devicename.Text)
            Errno = LIBAD4.LIBAD.errno

            If ADH = -1 And Msg Then
                MsgBox("Open BMCM AD-Converter failed: " & Errno.ToString)
            End If

        End If

    End Sub

    ''' <summary>
    ''' ReadJob and ReadSuc are untyped and indexed 1 to 16, so the caller's arrays need index 16.
    ''' Range code 3 is fixed. Readings are clamped to 0-10.217, so 10.5 becomes 10.217 and -0.2
    ''' becomes 0. A failed read leaves ReadJob(i) unchanged, while ReadSuc(i) gets the result code.
    ''' </summary>
    Public Sub ReadAll(ByRef ReadJob, ByRef ReadSuc)

        For i As Integer = 1 To 16
            readsuccess = LIBAD4.LIBAD.ad_analog_in(ADH, i, 3, voltage)   'Read of AD-Converter
            readsuccess = LIBAD4.LIBAD.ad_analog_in(ADH, i, 3, voltage)   'second Read of AD-Converter

            If readsuccess = 0 Then 'Was the Read successfully
                'The voltage value is > 10.217 (this might be an error value)

                ReadJob(i) = Math.Min(Math.Max(voltage, 0), 10.217)

            End If

            ReadSuc(i) = readsuccess

        Next

    End Sub

End Class
