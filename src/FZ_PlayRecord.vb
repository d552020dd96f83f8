''' <summary>
''' Replays a recorded test input file as simulated device data. Picking a file loads it into
''' line-by-line text and enables playback. PlayRec restarts the test in sim mode and resets the
''' reader state. GetData is then called repeatedly and returns one hex line per call as bytes in
''' RX2/RX2ind. It skips comment and header lines on the way, and it tracks the running head count
''' and gathers calibration text. At the end of the file it stops, or it restarts after five seconds
''' when endless play is checked.
''' </summary>
Public Class FZ_PlayRecord
    Dim aLines() As String
    Dim LineInd As Integer = 0
    Dim MaxiInd As Integer = 0
    Dim ColInd As Int16 = 0
    Dim HeadAnz As Int16 = 0
    Dim HeadAlt As Int16 = 0
    Dim LineSkip As Integer = 0 'Skip auf der Rohdatei Ebene
    Dim CalFile As String = ""
    Dim FirstLine As Boolean = False
    Dim ReadEnd As Boolean = False

    Private Sub B_RecFile_Click(sender As Object, e As EventArgs) Handles B_RecFile.Click
        OpenFileDialog1.InitialDirectory = LogPath & LogPath_RecInpData & "\"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Burst-Test   (*.BT3Rec)|*.BT3Rec"
        OpenFileDialog1.Title = "Select the Recorded Input File for Simmulation"
        NUD_LineNr.Value = 0
        LineInd = 0

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            L_Filename.Text = OpenFileDialog1.FileName
            TB_File.Text = IO.File.ReadAllText(L_Filename.Text)
            If TB_File.Text.Length = 0 Then TB_File.Text = "Empty File"

            ' Removing LF and then splitting on CR turns "A1B2\r\nC3" into two lines. A trailing
            ' CRLF leaves a final empty line.
            aLines = TB_File.Text.Replace(vbLf, "").Split(vbCr)
            MaxiInd = aLines.Length - 1
            NUD_LineNr.Maximum = aLines.Length - 1
            L_NUD.Text = "Show Line No. (0-" & NUD_LineNr.Maximum.ToString & "):"
            TB_SelLine.Text = aLines(NUD_LineNr.Value)
            ' The estimate assumes 850 lines per minute, so 1700 lines shows "ca. 2.0 Minutes".
            L_Min.Text = "ca. " & (aLines.Length / 850).ToString("0.0") & " Minutes"
            B_PlaySim.Enabled = True

        Else
            TB_File.Text = "No Text found"
            ReDim aLines(0)
            aLines(0) = "No Text found"
            MaxiInd = 0
            NUD_LineNr.Maximum = 0
            L_NUD.Text = "No Text found"
            L_Min.Text = "---"
        End If
        HScrollBar1.Maximum = MaxiInd
    End Sub
    Public Sub GetData()
        Dim i As Integer
        ' Comment and header lines are consumed here until a data line is reached or the file
        ' ends.
        Do
            If ReadEnd Then
                RX2ind = 0
                Exit Sub
            End If

            If IsCommend() Then
                NextLine()
            ElseIf CB_Skip0Head.Checked And HeadAnz = 0 Then
                NextLine()
            Else
                Exit Do
            End If

        Loop
        ' FirstLine is set by PlayRec, so the //Cal text gathered before the first data line is
        ' loaded once per run.
        If FirstLine Then
            FirstLine = False
            F_Cal.LoadCalibration("F_", True, CalFile) 'Load Calibration Data from File
        End If
        RX2ind = 0
        ' Each two hex characters become one byte, so "0AFF" fills RX2(0) and RX2(1) and leaves
        ' RX2ind at 2.
        For i = 1 To aLines(LineInd).Length Step 2
            RX2(RX2ind) = StrHex2Byte(Mid(aLines(LineInd), i, 2))
            RX2ind += 1
        Next
        NextLine()

    End Sub
    Private Function IsCommend()
        If aLines(LineInd).StartsWith("//") Or
        aLines(LineInd).StartsWith("He") Then
            If aLines(LineInd).Substring(0, 6) = "//Head" Or
        aLines(LineInd).Substring(0, 2) = "He" Then
                HeadAlt = HeadAnz
                ' The number starts after "//Head" plus 9 characters, or after "He" plus 11. Val
                ' reads only its leading digits.
                HeadAnz = Val(aLines(LineInd).Substring(If(aLines(LineInd).Substring(0, 2) = "//", 15, 13)))
                If HeadAnz > 0 And HeadAlt = 0 Then
                    LineInd -= Math.Min(10, LineInd) ' Linejump 10 Positions back for first byte info
                End If
                L_HeadsRunning.Text = HeadAnz.ToString
            ElseIf aLines(LineInd).Substring(0, 5) = "//Cal" Then
                CalFile += aLines(LineInd).Substring(7) & vbCrLf
            End If
            Return True
        Else
            Return False
        End If
    End Function
    Private Sub NextLine()
        ' After the last line, later GetData calls return with RX2ind = 0 until PlayRec clears
        ' ReadEnd.
        If LineInd >= MaxiInd Then
            ReadEnd = True
            LineInd = 0
            If CB_Endless.Checked Then PlayRec(5000)
        Else
            LineInd += 1
        End If
        HScrollBar1.Value = LineInd
    End Sub
    Private Sub PlayRec(SleepMS As Integer)
        System.Threading.Thread.Sleep(SleepMS)
        F_.CloseTest()
        SimModeNr = 1
        F_.RL_InpDev.Text = "PlayRec"
        F_FD.L_TestPath.Text = TestPath
        F_FD.TB_TestFile.Text = "" & "PlayRecord"
        F_FD.StartClick()

        F_.Test()
        CalFile = ""
        ReadEnd = False
        HeadAnz = 0
        FirstLine = True
        LineInd = 0

    End Sub

    Private Sub B_PlaySim_Click(sender As Object, e As EventArgs) Handles B_PlaySim.Click
        PlayRec(100)
    End Sub

    Private Sub NUD_LineNr_ValueChanged(sender As Object, e As EventArgs) Handles NUD_LineNr.ValueChanged
        TB_SelLine.Text = aLines(NUD_LineNr.Value)
    End Sub

    Private Sub FZ_PlayRecord_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Leaving the form ends sim mode and reloads calibration without the recorded text.
        SimModeNr = 0
        F_Cal.LoadCalibration("F_", True, "")
    End Sub
End Class
