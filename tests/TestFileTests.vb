''' <summary>
''' The test file: F_FD starts a new test or continues an existing one, F_TE.TestSave writes it
''' (encrypted when the settings ask for it), and F_FD.ExportData writes it as plain text.
''' </summary>
Public Class TestFileTests

    Public Sub New()
        TestEnv.Init()
    End Sub

    <Fact>
    Public Sub NewTest_SavedEncrypted_ComesBackWithResultsDescriptionAndStandard()
        ' The ticks make the name unique, so no existing file of this name makes F_FD continue
        ' instead of starting a new test.
        Dim name As String = "Continued" & Date.Now.Ticks
        ' Finally restores TestPath, so a folder picked in the file dialog below doesn't stay for
        ' later tests.
        Dim path As String = TestPath
        Try
            My.Forms.F_.CloseTest()
            My.Forms.F_SM.SM_Load()
            With My.Forms.F_FD
                .L_TestPath.Text = TestPath
                .TB_TestFile.Text = name
                Assert.Equal("Start-New-Test", .B_Start.Text)
                .TB_Description.Text = "Lot 4711" & vbCrLf & "Operator A"
                .CB_SM.SelectedIndex = 0
                .StartClick()
            End With
            ' Two results are fed in as a file's [Data] section, the second with status R.
            Assert.False(My.Forms.F_TE.SektData2Result({"[Data]", "2024-05-01;10:00:00;1.5;30.25;-;3", "2024-05-01;10:01:00;0.9;31;R;4"}))
            Dim standard As String = My.Forms.F_TE.CB_SM.Text
            oINI.EncryptRes = True
            My.Forms.F_TE.TestSave()
            ' With encryption on, the saved file holds no readable [Data] section.
            Assert.DoesNotContain("[Data]", IO.File.ReadAllText(TestPath & name & ".BT3"))

            My.Forms.F_.CloseTest()
            With My.Forms.F_FD
                .L_TestPath.Text = TestPath
                .TB_TestFile.Text = name
                ' Two saved results make the button offer test 3, and the description comes back
                ' with a line break appended.
                Assert.Equal("Continue-Test: 3", .B_Start.Text)
                Assert.Equal("Lot 4711" & vbCrLf & "Operator A" & vbCrLf, .TB_Description.Text)
                Assert.Equal(standard, .SektStan(1))
                .StartClick()
            End With
            With My.Forms.F_TE
                ' Values and statuses come back unchanged through encryption and reading back; 31
                ' is read as 31.0.
                Assert.Equal(2, .iResAnz)
                Assert.Equal({1.5F, 30.25F, 0.9F, 31.0F}, { .aRes(1).Pressure, .aRes(1).Volume, .aRes(2).Pressure, .aRes(2).Volume})
                Assert.Equal({"-", "R"}, { .aRes(1).Status, .aRes(2).Status})
                Assert.Equal("Lot 4711" & vbCrLf & "Operator A" & vbCrLf, .cDES)
            End With

            ' The same name picked in another folder, where it doesn't exist, starts a new test.
            With My.Forms.F_FD
                .L_TestPath.Text = TestPath
                .TB_TestFile.Text = name
                .Show()
                ' The timer starts before the click because the dialog is modal; it then names the
                ' same file in a folder where it doesn't exist.
                TestEnv.AnswerFileDialog("C:\other\" & name & ".BT3")
                .B_FileName.PerformClick()
                ' With no file there, F_FD offers a new test and holds no data.
                Assert.Equal({"Start-New-Test", "0"}, { .B_Start.Text, CStr(.SektData.Length)})
                .Close()
            End With
        Finally
            TestPath = path
            ' Encryption goes off and the test is closed even when an assertion failed, so the
            ' following tests start from the defaults.
            oINI.EncryptRes = False
            My.Forms.F_.CloseTest()
        End Try
    End Sub

    <Fact>
    Public Sub Export_IsPlainTextEvenWithEncryptionOn()
        Dim export As String = TestPath & "Export" & Date.Now.Ticks & ".BT"
        Try
            My.Forms.F_FD.L_TestPath.Text = TestPath
            My.Forms.F_FD.TB_TestFile.Text = "Exported" & Date.Now.Ticks
            My.Forms.F_TE.cDES = "Lot 4711"
            Assert.False(My.Forms.F_TE.SektData2Result({"[Data]", "2024-05-01;10:00:00;1.5;30.25;-;3"}))
            ' Encryption is switched on to show that ExportData writes plain text all the same.
            oINI.EncryptRes = True
            TestEnv.AnswerFileDialog(export)
            My.Forms.F_FD.ExportData()
            ' The export holds the description, the data line exactly as fed in and the chosen
            ' standard's name, in that order.
            Assert.Contains("[Description]" & vbCrLf & "Lot 4711" & vbCrLf & "[Data]" & vbCrLf & "2024-05-01;10:00:00;1.5;30.25;-;3" & vbCrLf &
                            "[Standard]" & vbCrLf & My.Forms.F_TE.CB_SM.Text & vbCrLf, IO.File.ReadAllText(export))
        Finally
            oINI.EncryptRes = False
            My.Forms.F_.CloseTest()
        End Try
    End Sub
End Class
