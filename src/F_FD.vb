' Lets the user pick or type a test file name and edit its description, then hands that
' description and any stored data to the test form before closing. Typing or choosing a name runs
' TestFile_TextChanged. It strips forbidden characters, builds the full path in M_Var_LAB and,
' when the file exists, fills the four section arrays through ReadTestFile and shows the stored
' description. Those arrays are shared form state: StartClick passes SektData on, and
' CloseTestFile empties them for a new file. Templates are plain .TT text files loaded into, or
' saved from, the description box.
Option Explicit On
Imports SIO = System.IO
Public Class F_FD : Inherits Form

#Region "variables F_XML"
    ''' <summary>
    ''' Marker lines that divide a test file. ReadTestFile treats a file as valid only when it
    ''' contains the first two, and this order decides which array each section fills.
    ''' </summary>
    Public ReadOnly Sektionen() As Object = {"[Description]", "[Data]", "[Standard]", "[Statistic]", "[Version]"}
    Private Const sKey As String = "gnvjf"
    ''' <summary>
    ''' Used only when the read text lacks the section markers, to decrypt it before parsing.
    ''' </summary>
    Public ReadOnly wrapper As New C_3DES(sKey)
    ''' <summary>
    ''' Each section array holds its header line at index 0, followed by that section's lines;
    ''' CloseTestFile and ReadTestFile reset them to zero length.
    ''' </summary>
    Public SektDesc(0) As String
    Public SektData(0) As String
    Public SektStan(0) As String
    Public SektStat(0) As String
#End Region 'variables F_XML

#Region "F_File_Description"

    ''' <summary>
    ''' Fills the fields from M_Var_LAB, then shows the form modally. modus is converted with CBool,
    ''' so True allows choosing a name and False locks the name and only edits the description.
    ''' </summary>
    Public Sub ShowDialog1(ByVal modus As Object)
        'modus = TRUE >>  new Filename
        'modus = FALSE >> existing Filename, edit Description

        L_TestPath.Text = M_Var_LAB.TestPath
        TB_TestFile.Text = M_Var_LAB.TestFile
        ' Setting the text above raises TextChanged only when it differs, so the check is run
        ' explicitly to cover an unchanged name.
        TestFile_TextChanged()
        If CBool(modus) Then
            TB_TestFile.Enabled = True
            B_FileName.Enabled = True
            ' Runs after TestFile_TextChanged, so it replaces any description read from an
            ' existing file.
            TB_Description.Text = "Key in Filename first"

        Else  'only change description
            TB_TestFile.Enabled = False
            B_FileName.Enabled = False
            B_Start.Text = "OK"
            ' Edit mode overrides the button text and description that TestFile_TextChanged just
            ' set, taking the description from F_TE instead.
            TB_Description.Text = F_TE.cDES
            B_Start.BackColor = SystemColors.Control
            C1SuperTooltip1.SetToolTip(B_Start, "")

        End If
        CB_SM.BackColor = Color.Beige
        Me.ShowDialog()
    End Sub

    Private Sub TB_TestFile_TextChanged(sender As Object, e As EventArgs) Handles TB_TestFile.TextChanged
        TestFile_TextChanged()
    End Sub

    ''' <summary>
    ''' Removes the first forbidden character found. Assigning Text re-enters this method, so the
    ''' nested call checks the remaining characters and updates the path while this call exits.
    ''' Example: "a.b" shows one message, becomes "ab", and the nested call builds the path from
    ''' "ab". An empty name disables description, templates and Start.
    ''' </summary>
    Private Sub TestFile_TextChanged()
        For Each invalidChars As Char In {"\"c, "/"c, ":"c, "*"c, "?"c,
                                             """"c, "<"c, ">"c, "|"c, "."c
                                         }
            If TB_TestFile.Text.Contains(CStr(invalidChars)) Then
                MsgBox(CStr(invalidChars) & "   is not allow in Filenames", MsgBoxStyle.Exclamation, "Not allowed Character in Filename")
                TB_TestFile.Text = TB_TestFile.Text.Replace(CStr(invalidChars), "")
                TB_TestFile.SelectionStart = TB_TestFile.Text.Length
                Exit Sub
            End If
        Next invalidChars
        M_Var_LAB.TestFile = TB_TestFile.Text
        M_Var_LAB.Test_PF = L_TestPath.Text & TB_TestFile.Text & "." & M_Var_LAB.LabTest
        If M_Var_LAB.TestFile = String.Empty Then
            TB_Description.Enabled = False
            B_load_template.Enabled = False
            B_save_template.Enabled = False
            B_Start.Enabled = False
            B_Start.Text = "Start (No Filename)"
            B_Start.BackColor = Color.LightCoral
            Exit Sub
        End If
        TB_Description.Enabled = True
        B_load_template.Enabled = True
        B_save_template.Enabled = True
        B_Start.Enabled = True
        ' An existing file is parsed and its data line count shown; otherwise the arrays are
        ' emptied so StartClick gets no data from a previous file.
        If IO.File.Exists(M_Var_LAB.Test_PF) Then
            ReadTestFile(M_Var_LAB.Test_PF)
            TB_Description.Text = CStr(Array2String(SektDesc))
            ' Length includes the "[Data]" header at index 0, so a file with three data lines
            ' shows 4.
            B_Start.Text = "Continue-Test: " & CStr(SektData.Length)

            B_Start.BackColor = Color.LightBlue
        Else
            CloseTestFile()
            TB_Description.Text = "Place your describtions here for your new test"
            B_Start.Text = "Start-New-Test"
            B_Start.BackColor = Color.LightGoldenrodYellow

        End If

    End Sub

    Private Sub TB_TestFile_KeyDown(sender As Object, e As KeyEventArgs) Handles TB_TestFile.KeyDown
        ' Enter moves on only when a name is present, since Start is enabled only then.
        If (e.KeyCode = Keys.Enter) And B_Start.Enabled Then
            TB_Description.Focus()
            TB_Description.Select(0, 0)
        End If
    End Sub

    Private Sub B_FileName_Click(sender As Object, e As EventArgs) Handles B_FileName.Click
        OpenFileDialog1.InitialDirectory = M_Var_LAB.TestPath
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Burst-Test   (*" & M_Var_LAB.DotTest & ")|*" & M_Var_LAB.DotTest
        OpenFileDialog1.Title = "Create a new file for a new measuring or open an existing file to continue a measuring"
        OpenFileDialog1.CheckFileExists = False
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            M_Var_LAB.TestPath = PathFileName(OpenFileDialog1.FileName)(0)
            M_Var_LAB.TestFile = PathFileName(OpenFileDialog1.FileName)(1)
            M_Var_LAB.Test_PF = M_Var_LAB.TestPath & M_Var_LAB.TestFile & M_Var_LAB.DotTest
            L_TestPath.Text = M_Var_LAB.TestPath
            ' Assigning the same text would not raise TextChanged, so the check is called directly
            ' in that case.
            If TB_TestFile.Text = M_Var_LAB.TestFile Then TestFile_TextChanged() Else TB_TestFile.Text = M_Var_LAB.TestFile
            TB_TestFile.Select(TB_TestFile.TextLength, 1)
        End If
        TB_TestFile.Focus()

    End Sub

    Private Sub B_load_temp_Click(sender As Object, e As EventArgs) Handles B_load_template.Click
        OpenFileDialog1.InitialDirectory = M_Var_LAB.TemplatePath
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Test-Template   (*" & ".TT)|*" & ".TT"
        OpenFileDialog1.Title = "Select a existing template to load it as Test-Description"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            M_Var_LAB.TemplatePath = PathFileName(OpenFileDialog1.FileName)(0)
            M_Var_LAB.TemplateFile = PathFileName(OpenFileDialog1.FileName)(1)
            M_Var_LAB.Template_PF = M_Var_LAB.TemplatePath & M_Var_LAB.TemplateFile & ".TT"
            TB_Description.Text = SIO.File.ReadAllText(M_Var_LAB.Template_PF)
        End If
    End Sub

    Private Sub B_save_template_Click(sender As Object, e As EventArgs) Handles B_save_template.Click
        SaveFileDialog1.InitialDirectory = M_Var_LAB.TemplatePath
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "Test-Template   (*" & ".TT)|*" & ".TT"
        SaveFileDialog1.Title = "Save Test-Description for later use as template"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            M_Var_LAB.TemplatePath = PathFileName(SaveFileDialog1.FileName)(0)
            M_Var_LAB.TemplateFile = PathFileName(SaveFileDialog1.FileName)(1)
            M_Var_LAB.Template_PF = M_Var_LAB.TemplatePath & M_Var_LAB.TemplateFile & ".TT"
            SIO.File.WriteAllText(M_Var_LAB.Template_PF, TB_Description.Text)
        End If

    End Sub


    Private Sub B_Start_Click(sender As Object, e As EventArgs) Handles B_Start.Click
        M_Var_LAB.SimModeNr = 0
        F_Cal.LoadCalibration("F_", True, "")
        StartClick()
    End Sub

#End Region 'F_File_Description

#Region "Test-File-Handling"
    ''' <summary>
    ''' Copies the description to F_TE, passes the data section to it and closes the form; CloseTest
    ''' on F_ runs only when SektData2Result returns True.
    ''' </summary>
    Sub StartClick()
        F_TE.cDES = TB_Description.Text
        If F_TE.SektData2Result(SektData) Then F_.CloseTest()
        F_.SetTitle()
        F_TE.nVisible = 0
        Me.Close()
    End Sub

    Public Sub ExportData()
        SaveFileDialog1.InitialDirectory = M_Var_LAB.oINI.ExportPath
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Filter = "Burst-Test   (*" & ".BT)|*" & ".BT"
        SaveFileDialog1.Title = "Export Burst-Test as ASCII-File"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            M_Var_LAB.oINI.ExportPath = PathFileName(SaveFileDialog1.FileName)(0)
            F_TE.TestSave(SaveFileDialog1.FileName)
        End If

    End Sub

    Public Sub CloseTestFile()
        ' ReDim to -1 leaves zero-length arrays, which Array2String turns into an empty string.
        ReDim SektDesc(-1)
        ReDim SektData(-1)
        ReDim SektStan(-1)
        ReDim SektStat(-1)
    End Sub

    Private Sub ReadTestFile(FN As String)
        ' Sektion: [Description] = ""  | [Data] = ""
        Dim s As String, s1 As String
        Dim CurrentSek As String = "nd"
        Dim i As Short
        Dim j As Int16 = -1
        Dim Zeilen() As String
        s = SIO.File.ReadAllText(FN)
        'Descryption text (no TF)  OR trested new Format Text (No 3DES)
        If s.Contains(CStr(Sektionen(0))) And
            s.Contains(CStr(Sektionen(1))) Then s1 = s Else s1 = wrapper.DecryptData(s)

        ' Line feeds are dropped and the text is split at carriage returns, so CRLF line ends give
        ' one entry per line, and empty entries are skipped below.
        Zeilen = s1.Replace(vbLf, "").Split(CChar(vbCr))
        ' The markers are checked again after decryption. If they are missing, the section arrays
        ' are emptied and the message is shown.
        If s1.Contains(CStr(Sektionen(0))) And
            s1.Contains(CStr(Sektionen(1))) Then
            ReDim SektDesc(-1)
            ReDim SektData(-1)
            ReDim SektStan(-1)
            ReDim SektStat(-1)
            M_Var_LAB.ContinueVersion = ""
            For i = 0 To Zeilen.Length - 1
                If Not Zeilen(i) = String.Empty Then
                    ' A header line switches the current section and restarts j at 0, so the
                    ' header itself is stored at index 0. Lines before the first header advance j
                    ' but are stored nowhere.
                    If Zeilen(i) = CStr(Sektionen(0)) Or
                        Zeilen(i) = CStr(Sektionen(1)) Or
                        Zeilen(i) = CStr(Sektionen(2)) Or
                        Zeilen(i) = CStr(Sektionen(3)) Or
                        Zeilen(i) = CStr(Sektionen(4)) Then CurrentSek = Zeilen(i) : j = 0

                    ' "[Version]" is nine characters, so Mid from position 10 returns the rest of
                    ' each line after its first nine, giving an empty string for the header.
                    ' ContinueVersion keeps the value from the last line in that section.
                    If CurrentSek = CStr(Sektionen(0)) Then : ReDim Preserve SektDesc(j) : SektDesc(j) = Zeilen(i)
                    ElseIf CurrentSek = CStr(Sektionen(1)) Then : ReDim Preserve SektData(j) : SektData(j) = Zeilen(i)
                    ElseIf CurrentSek = CStr(Sektionen(2)) Then : ReDim Preserve SektStan(j) : SektStan(j) = Zeilen(i)
                    ElseIf CurrentSek = CStr(Sektionen(3)) Then : ReDim Preserve SektStat(j) : SektStat(j) = Zeilen(i)
                    ElseIf CurrentSek = CStr(Sektionen(4)) Then : M_Var_LAB.ContinueVersion = Mid(Zeilen(i), 10)
                    End If
                    j += CShort(1)
                End If

            Next i

        Else : CloseTestFile() : MsgBox("File: " & FN & " is not a valid BT03 File", MsgBoxStyle.OkOnly, "Error")
        End If
    End Sub
    ''' <summary>
    ''' Joins the array from index 1, skipping the header line at index 0, with a CRLF after each
    ''' line. An empty or one-element array gives an empty string.
    ''' </summary>
    Private Function Array2String(ByRef a As Array)
        Dim i As Int16
        'Display
        Dim TextBoxText As String
        TextBoxText = ""
        For i = 1 To a.Length - 1
            TextBoxText = CStr(TextBoxText + (a(i) & IIf(i = a.Length, "", vbCrLf)))
        Next i
        Return TextBoxText
    End Function

#End Region 'Test-File-Handling

    Private Sub F_FD_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Focus goes to the name box in new mode and to the description in edit mode, with the
        ' caret at the end of the text.
        If TB_TestFile.Enabled Then
            TB_TestFile.Focus()
            TB_TestFile.Select(TB_TestFile.TextLength, 1)
        ElseIf TB_Description.Enabled Then
            TB_Description.Focus()
            TB_Description.Select(TB_Description.TextLength, 1)
        End If
    End Sub

    Private Sub CB_SM_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_SM.SelectedIndexChanged
        ' Logs the change, then lets F_SM react to the new selection.
        X_M_Logging.LAdd("<FD><CB_SM_SelectedIndexChanged")
        F_SM.CBFD_NewStadard()
    End Sub

    Private Sub B_SM_MouseDown(sender As Object, e As MouseEventArgs) Handles B_SM.MouseDown
        ' A right click passes True to ShowSM, and any other button passes False.
        F_SM.ShowSM(e.Button = MouseButtons.Right)
    End Sub


End Class
