''' <summary>
''' Shared setup of the tests: the program's folders point at a fresh folder of this test run, the
''' settings are the defaults (oINI, as on a first start, without the start's message boxes), a
''' calibration file exists and the standards are loaded, as F_ Load, F_ Shown and the first start
''' leave them.
''' The test project's root namespace is LAB_BT03 and it has no My of its own, so My is the
''' program's: tests reach its forms' default instances as My.Forms.F_SM, My.Forms.F_TE, ...
''' All tests run one after the other on one thread (xunit.runner.json).
''' </summary>
Public Module TestEnv
    Private Done As Boolean = False
    Public Root As String

    Public Sub Init()
        ' As F_ Load sets it: "." is the decimal point of the program's culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ms-MY")
        If Done Then Return
        Done = True
        Root = IO.Path.Combine(IO.Path.GetTempPath(), "labbt03-tests-" & Date.Now.ToString("yyyyMMdd-HHmmss-fff")) & IO.Path.DirectorySeparatorChar
        ProgrammVersion = "LAB - Burst-Test         Version: " & VersString
        LabTest = "BT3" : DotTest = ".BT3"
        CalibPath = Root & "Calibration" & IO.Path.DirectorySeparatorChar
        CalFileName = "BT3.CAL"
        TestPath = Root & "Test" & IO.Path.DirectorySeparatorChar
        TemplatePath = Root & "Template" & IO.Path.DirectorySeparatorChar
        LogPath = Root & "Log" & IO.Path.DirectorySeparatorChar
        OthersPath = Root & "Others" & IO.Path.DirectorySeparatorChar
        For Each d As String In {CalibPath, TestPath, TemplatePath, LogPath, OthersPath}
            IO.Directory.CreateDirectory(d)
        Next
        oINI = New C_INI
        oINI.Save()
        ' The theoretical calibration of F_Cal, as written when no calibration file exists.
        My.Forms.F_Cal.SaveCal()
        My.Forms.F_Cal.LoadCalibration("F_", True, "")
        LoadDefaultLicence()
        ' The standards, as F_ Shown loads them.
        My.Forms.F_SM.SM_Load()
    End Sub

    ' Answers the next file dialog (Mono's) with the given file, as a user keys its name in and
    ' clicks Open or Save.
    Public Sub AnswerFileDialog(ByVal FileName As String)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal AndAlso f.GetType().Name = "DialogForm" Then
                                       t.Stop()
                                       f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = FileName
                                       f.AcceptButton.PerformClick()
                                       Return
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ' The built-in company header, as F_ Load sets it when OthersPath holds no Lab-Ident file.
    Private Sub LoadDefaultLicence()
        LI_Names = {"This is a internal resource\Lab-Ident welteren dummy joke header"}
        LI_Header = {My.Resources.Lab_Ident}
        LI_License = {True}
        LI_Anz = 1
        LI_AktIndex = 0
    End Sub
End Module
