Public Class RecordingTests
    <Fact>
    Public Sub RecordingPlaysBackIntoTheSameRecordsWithItsCalibration()
        TestEnv.Init()
        Dim recorded As Single = CalPr(3, 2)
        Dim recFolder As String = LogPath + LogPath_RecInpData + "\"
        ' Start a recording as the status bar's recording label does, two ticks of input, stop.
        My.Forms.F_.MeineSF("MCL", "RecordOn", MouseButtons.Left)
        Dim ticks()() As Byte = {New Byte() {3, &H1, &H90, 250, 1, &H1 Xor &H90 Xor 250 Xor 1}, New Byte() {}}
        For Each tick As Byte() In ticks
            Array.Copy(tick, RX2, tick.Length)
            RX2ind = tick.Length
            DataCom()
        Next
        My.Forms.F_.MeineSF("MCL", "Record", MouseButtons.Left)
        Assert.False(LogInpData.Running)
        ' Here the Windows folder name is part of the file name, so the file lies beside that folder.
        Dim recording As String = IO.Directory.GetFiles(IO.Path.GetDirectoryName(recFolder & "x"), "*.BT3Rec").Single()
        Assert.StartsWith("//Start: ", IO.File.ReadAllText(recording))

        ' A different calibration on disk: the playback takes the recorded one.
        Dim calibration As String = IO.File.ReadAllText(CalibPath & CalFileName)
        Dim other As String = calibration.Replace(recorded.ToString("#0.000"), "9.999")
        Assert.NotEqual(calibration, other)
        IO.File.WriteAllText(CalibPath & CalFileName, other)

        Dim player As FZ_PlayRecord = My.Forms.FZ_PlayRecord
        player.Show()
        player.CB_Skip0Head.Checked = False
        TestEnv.AnswerFileDialog(recording)
        player.B_RecFile.PerformClick()
        Assert.Equal(recording, player.L_Filename.Text)
        player.B_PlaySim.PerformClick()
        Try
            For Each tick As Byte() In ticks
                player.GetData()
                Assert.Equal(tick.Length, CInt(RX2ind))
                Assert.Equal(tick, RX2.Take(tick.Length).ToArray())
            Next
            Assert.Equal(recorded, CalPr(3, 2))
        Finally
            player.Close()
            My.Forms.F_TE.Visible = False
            IO.File.WriteAllText(CalibPath & CalFileName, calibration)
            My.Forms.F_Cal.LoadCalibration("F_", True, "")
        End Try
    End Sub
End Class
