Imports System.IO
Imports System.Globalization

''' <summary>
''' Standard-Manager: the table of the test standards (C1FlexGrid1, kept in SM_File), the current
''' standard in the TB_* boxes with its limits, and the statistics, histogram classes and verdict of
''' the results F_TE.aRes(1..iResAnz) fed in with SM_set.
''' </summary>
Public Class F_SM

#Region "Standards"
    ' Spalten der Tabelle: 0 leer, 1 Name, 2 Losgröße, 3 Min. Druck, 4 Min. Volumen,
    ' 5 nötige gültige Prüfungen (Stichprobe), 6 zulässige Fails. Zeile 0 ist die Überschrift.
    Private ReadOnly Spalten() As String = {"", "Name", "Lot size", "Min. [kPa]", "Min. [liter]", "Tests needed", "Fails accepted"}
    ' Erster Start ohne Datei: ISO 4074 Berstprüfung, Los bis 150000, Stichprobe 200, AQL 1.5 -> 7 Fails zulässig
    Private ReadOnly DefaultStandard() As String = {"ISO 4074 default", "150000", "1.00", "18.00", "200", "7"}
    Private nSM As Integer = 0              ' Zeile des aktuellen Standards in C1FlexGrid1
    Private lFill As Boolean = False        ' Tabelle und Listen werden gerade gefüllt
    Private LocationOld As Point
    Private nGSQ As Integer = 0             ' gültige Prüfungen, die die Stichprobe braucht
    Private nACC As Integer = 0             ' Fails, die die Stichprobe noch annimmt
    Public LimitPress As Single = 0         ' kPa, ein Test muss darüber liegen
    Public LimitVolum As Single = 0         ' Liter

    ''' <summary>
    ''' Plain text next to the settings: a header line, then one standard a line with the fields of
    ''' table columns 1 to 6 separated by ";".
    ''' </summary>
    Private ReadOnly Property SM_File As String
        Get
            Return OthersPath & "LAB-BT3-Standards.txt"
        End Get
    End Property

    ''' <summary>
    ''' Loads the standards into the table (one default standard when there is no file yet), fills
    ''' F_TE.CB_SM and F_FD.CB_SM and makes oINI.LastStandard the current one.
    ''' </summary>
    Public Sub SM_Load()
        lFill = True
        C1FlexGrid1.BeginUpdate()
        C1FlexGrid1.Rows.Count = 1
        C1FlexGrid1.Cols.Count = Spalten.Length
        For c As Integer = 0 To Spalten.Length - 1
            C1FlexGrid1.Cols(c).Caption = Spalten(c)
            C1FlexGrid1.Cols(c).Width = If(c = 0, 12, If(c = 1, 180, 90))
        Next
        If File.Exists(SM_File) Then
            Dim Zeilen() As String = File.ReadAllLines(SM_File)
            For i As Integer = 1 To Zeilen.Length - 1
                Dim f() As String = Split(Zeilen(i), ";")
                If f.Length >= 6 Then C1FlexGrid1.AddItem("", f(0), f(1), f(2), f(3), f(4), f(5))
            Next
        End If
        If C1FlexGrid1.Rows.Count = 1 Then
            Dim f() As String = DefaultStandard
            C1FlexGrid1.AddItem("", f(0), f(1), f(2), f(3), f(4), f(5))
        End If
        C1FlexGrid1.EndUpdate()
        FillLists()
        SetStandard(oINI.LastStandard)
    End Sub

    Private Sub SM_Save()
        Dim X As String = String.Join(";", Spalten, 1, 6) & vbCrLf
        For r As Integer = 1 To C1FlexGrid1.Rows.Count - 1
            For c As Integer = 1 To 6
                X &= CStr(C1FlexGrid1.GetData(r, c)) & If(c < 6, ";", vbCrLf)
            Next
        Next
        File.WriteAllText(SM_File, X)
    End Sub

    ''' <summary>
    ''' The text of a standard in the lists; it is also written into each test file's [Standard]
    ''' section and printed, so it carries the limits.
    ''' </summary>
    Private Function SMText(ByVal r As Integer) As String
        Return CStr(C1FlexGrid1.GetData(r, 1)) & "  >" & CStr(C1FlexGrid1.GetData(r, 3)) & " kPa  >" & CStr(C1FlexGrid1.GetData(r, 4)) & " liter"
    End Function

    Private Sub FillLists()
        lFill = True
        F_TE.CB_SM.Items.Clear()
        F_FD.CB_SM.Items.Clear()
        ' -1, so that choosing the standard afterwards is a change for F_TE's handler
        F_TE.CB_SM.SelectedIndex = -1
        F_FD.CB_SM.SelectedIndex = -1
        For r As Integer = 1 To C1FlexGrid1.Rows.Count - 1
            F_TE.CB_SM.Items.Add(SMText(r))
            F_FD.CB_SM.Items.Add(SMText(r))
        Next
        lFill = False
    End Sub

    Private Sub Row2Form(ByVal r As Integer)
        TB_Name.Text = CStr(C1FlexGrid1.GetData(r, 1))
        TB_Bsize.Text = CStr(C1FlexGrid1.GetData(r, 2))
        TB_MinP.Text = CStr(C1FlexGrid1.GetData(r, 3))
        TB_MinV.Text = CStr(C1FlexGrid1.GetData(r, 4))
        TB_Ssize.Text = CStr(C1FlexGrid1.GetData(r, 5))
        TB_MaxF.Text = CStr(C1FlexGrid1.GetData(r, 6))
    End Sub

    ''' <summary>
    ''' Writes the TB_* boxes into row r; a row past the last one is added.
    ''' </summary>
    Private Sub Form2Row(ByVal r As Integer)
        Dim f() As String = {Trim(TB_Name.Text).Replace(";", ","), Trim(TB_Bsize.Text).Replace(";", ","),
                             Val(TB_MinP.Text).ToString("0.00", CultureInfo.InvariantCulture),
                             Val(TB_MinV.Text).ToString("0.00", CultureInfo.InvariantCulture),
                             CInt(Val(TB_Ssize.Text)).ToString, CInt(Val(TB_MaxF.Text)).ToString}
        If r >= C1FlexGrid1.Rows.Count Then
            C1FlexGrid1.AddItem("", f(0), f(1), f(2), f(3), f(4), f(5))
        Else
            For c As Integer = 1 To 6
                C1FlexGrid1.SetData(r, c, f(c - 1))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Makes row r the current standard (row 1 if r is not in the table): TB_*, limits,
    ''' oINI.LastStandard, both lists, the table and F_TE's limit curve follow it. Where F_TE.CB_SM
    ''' changes, F_TE's own handler rates the results anew while the test is shown; RateHiddenTest
    ''' does it while the test is hidden.
    ''' </summary>
    Private Sub SetStandard(ByVal r As Integer)
        If r < 1 Or r >= C1FlexGrid1.Rows.Count Then r = 1
        nSM = r
        Row2Form(r)
        LimitPress = CSng(Val(TB_MinP.Text))
        LimitVolum = CSng(Val(TB_MinV.Text))
        nGSQ = CInt(Val(TB_Ssize.Text))
        nACC = CInt(Val(TB_MaxF.Text))
        oINI.LastStandard = r
        C1FlexGrid1.Row = r
        F_TE.CB_SM.SelectedIndex = r - 1
        F_FD.CB_SM.SelectedIndex = r - 1
        F_TE.ShowLimitGrafs()
        RateHiddenTest()
    End Sub

    ''' <summary>
    ''' F_TE's table holds the results once F_TE has shown them after the test's start (ShowGrid);
    ''' until then they are rated without it, and the table takes their marks when it is filled.
    ''' </summary>
    Private Sub RateHiddenTest()
        If F_TE.Visible Then Return
        If F_TE.C1FlexGrid1.Rows.Count > F_TE.iResAnz Then
            F_TE.RenewResTableColor()
            Return
        End If
        SM_reset(nScalaP, nScalaV)
        For i As Integer = 1 To F_TE.iResAnz
            SM_set(i)
            F_TE.aRes(i).PassPre = PressLastFail
            F_TE.aRes(i).PassVol = VolumLastFail
        Next
    End Sub

    Private Sub NewStandard(ByVal r As Integer)
        If lFill Or r < 1 Or r = nSM Then Return
        SetStandard(r)
    End Sub

    ''' <summary>F_TE.CB_SM changed.</summary>
    Public Sub CBBT_NewStadard()
        NewStandard(F_TE.CB_SM.SelectedIndex + 1)
    End Sub

    ''' <summary>F_FD.CB_SM changed.</summary>
    Public Sub CBFD_NewStadard()
        NewStandard(F_FD.CB_SM.SelectedIndex + 1)
    End Sub

    Private Sub C1FlexGrid1_RowChanged(sender As Object, e As EventArgs) Handles C1FlexGrid1.RowChanged
        NewStandard(C1FlexGrid1.Row)
    End Sub

    ''' <summary>
    ''' b False: shows or hides the manager; b True (right click on F_FD's "SM"): shows it and moves
    ''' it beside F_FD, or back to where it was.
    ''' </summary>
    Public Sub ShowSM(ByVal b As Boolean)
        If b Then
            Dim p As New Point(F_FD.Right, F_FD.Top)
            StartPosition = FormStartPosition.Manual
            If Location = p Then
                Location = LocationOld
            Else
                LocationOld = Location
                Location = p
            End If
            Show()
            BringToFront()
        ElseIf Visible Then
            Hide()
        Else
            Show()
            BringToFront()
        End If
    End Sub

    Private Sub EditMode(ByVal Edit As Boolean)
        For Each T As TextBox In {TB_Name, TB_Bsize, TB_MinP, TB_MinV, TB_Ssize, TB_MaxF}
            T.ReadOnly = Not Edit
        Next
        B_Edit.Text = If(Edit, "Save", "Edit")
        B_Add.Enabled = Edit
    End Sub

    ''' <summary>
    ''' "Edit" opens the boxes of the current standard (login level 3, not while heads run: F_TE
    ''' then disables the table); "Save" writes them into its row and into the file.
    ''' </summary>
    Private Sub B_Edit_Click(sender As Object, e As EventArgs) Handles B_Edit.Click
        If TB_Name.ReadOnly Then
            If Not C1FlexGrid1.Enabled OrElse F_Login.Ask("3", "Standard Manager") = "" Then Return
            EditMode(True)
        Else
            Form2Row(nSM)
            SaveAndSet(nSM)
        End If
    End Sub

    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        Dim r As Integer = C1FlexGrid1.Rows.Count
        Form2Row(r)
        SaveAndSet(r)
    End Sub

    Private Sub SaveAndSet(ByVal r As Integer)
        SM_Save()
        EditMode(False)
        FillLists()
        SetStandard(r)
        C1FlexGrid1.ShowCell(r, 1)
    End Sub

    Private Sub F_SM_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Hidden while editing: the edit is dropped.
        If Not Visible And Not TB_Name.ReadOnly Then
            EditMode(False)
            Row2Form(nSM)
        End If
    End Sub

    Private Sub F_SM_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The default instance holds the standards and statistics: closing only hides it.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Hide()
        End If
    End Sub
#End Region

#Region "Statistics of F_TE.aRes"
    Public Structure Klasse
        Public Done As Integer      ' Stücke in der Klasse
        Public Fails As Integer     ' davon in diesem Merkmal durchgefallen
    End Structure

    ' Klasse k reicht von k bis unter k+1 Klassenbreiten, Klasse nKlassenAnzahl nimmt alles ab nScala auf.
    Public ReadOnly nKlassenAnzahl As Integer = 40
    Public ReadOnly nScalaP As Single = 4       ' kPa
    Public ReadOnly nScalaV As Single = 80      ' Liter
    Public aKP(nKlassenAnzahl) As Klasse
    Public aKV(nKlassenAnzahl) As Klasse
    Public lHistOK As Boolean = False
    Private nKBP As Single = nScalaP / nKlassenAnzahl
    Private nKBV As Single = nScalaV / nKlassenAnzahl

    Public nAM As Integer = 0       ' gültige Tests (Status "-")
    Public nPASS As Integer = 0
    Public nFAIL As Integer = 0     ' durchgefallene Stücke, jedes einmal
    Public nPFail As Integer = 0
    Public nVFail As Integer = 0
    Public nRed As Integer = 0      ' Nadelloch (Status "R")
    Public PressLastFail As Boolean = False     ' True = das zuletzt gesetzte Ergebnis fällt durch
    Public VolumLastFail As Boolean = False
    Private ReadOnly aP As New List(Of Single)
    Private ReadOnly aV As New List(Of Single)

    Public ReadOnly sPASS As String = "PASS"
    Public ReadOnly sMORE As String = "MORE"

    Public Sub SM_reset(ByVal ScalaP As Single, ByVal ScalaV As Single)
        nKBP = ScalaP / nKlassenAnzahl
        nKBV = ScalaV / nKlassenAnzahl
        nAM = 0 : nPASS = 0 : nFAIL = 0 : nPFail = 0 : nVFail = 0 : nRed = 0
        aP.Clear() : aV.Clear()
        ReDim aKP(nKlassenAnzahl)
        ReDim aKV(nKlassenAnzahl)
        lHistOK = True
    End Sub

    Public Sub SM_set(ByVal i As Integer)
        Zaehle(i, 1)
    End Sub

    Public Sub SM_set_storno(ByVal i As Integer)
        Zaehle(i, -1)
    End Sub

    ''' <summary>
    ''' d = 1 adds result i, d = -1 takes it out again. Pressure and volume must exceed the limits.
    ''' </summary>
    Private Sub Zaehle(ByVal i As Integer, ByVal d As Integer)
        Dim R As F_TE.Res = F_TE.aRes(i)
        PressLastFail = R.Pressure <= LimitPress
        VolumLastFail = R.Volume <= LimitVolum
        If R.Status = "R" Then nRed += d
        If R.Status <> "-" Then Return
        nAM += d
        If d > 0 Then aP.Add(R.Pressure) : aV.Add(R.Volume) Else aP.Remove(R.Pressure) : aV.Remove(R.Volume)
        If PressLastFail Then nPFail += d
        If VolumLastFail Then nVFail += d
        If PressLastFail Or VolumLastFail Then nFAIL += d Else nPASS += d
        Dim k As Integer = KlasseNr(R.Pressure, nKBP)
        aKP(k).Done += d : If PressLastFail Then aKP(k).Fails += d
        k = KlasseNr(R.Volume, nKBV)
        aKV(k).Done += d : If VolumLastFail Then aKV(k).Fails += d
    End Sub

    Private Function KlasseNr(ByVal v As Single, ByVal w As Single) As Integer
        ' Gerundet, damit z.B. 2.3 (als Single 2.2999999) in Klasse 23 fällt.
        Dim k As Double = Int(Math.Round(v / w, 3))
        Return CInt(Math.Max(0, Math.Min(nKlassenAnzahl, k)))
    End Function

    ''' <summary>
    ''' k: 1 mean, 3 standard deviation, 5 minimum, 6 maximum, 12 median; 0 where there are too
    ''' few values.
    ''' </summary>
    Private Function Kennwert(ByVal a As List(Of Single), ByVal k As Byte) As Double
        Dim n As Integer = a.Count
        If n = 0 Then Return 0
        Dim s As New List(Of Single)(a)
        s.Sort()
        Dim m As Double = 0
        For Each x As Single In s : m += x : Next
        m /= n
        Select Case k
            Case 1 : Return m
            Case 3
                If n < 2 Then Return 0
                Dim q As Double = 0
                For Each x As Single In s : q += (x - m) ^ 2 : Next
                Return Math.Sqrt(q / (n - 1))
            Case 5 : Return s(0)
            Case 6 : Return s(n - 1)
            Case 12 : Return (CDbl(s((n - 1) \ 2)) + s(n \ 2)) / 2
        End Select
        Return 0
    End Function

    Public Function SM_p_stat(ByVal breite As Short, ByVal k As Byte) As String
        Return rb(breite, ForPr(Kennwert(aP, k)))
    End Function

    Public Function SM_v_stat(ByVal breite As Short, ByVal k As Byte) As String
        Return rb(breite, ForVo(Kennwert(aV, k)))
    End Function

    Public Function ForPr(ByVal p As Double) As String
        Return p.ToString("#0.00", CultureInfo.InvariantCulture)
    End Function

    Public Function ForVo(ByVal v As Double) As String
        Return v.ToString("#0.00", CultureInfo.InvariantCulture)
    End Function

    Public Function SM_nFAIL() As Integer
        Return nFAIL
    End Function

    ''' <summary>Valid tests the sample needs.</summary>
    Public Function SM_gsq() As Integer
        Return nGSQ
    End Function

    ''' <summary>Valid tests still to do.</summary>
    Public Function SM_ptf() As Integer
        Return Math.Max(0, nGSQ - nPASS - nFAIL)
    End Function

    ''' <summary>
    ''' FAIL as soon as more pieces failed than the standard accepts, PASS once the sample is
    ''' complete, else more tests are needed.
    ''' </summary>
    Public Function SM_gre() As String
        If nFAIL > nACC Then Return "FAIL"
        If nPASS + nFAIL >= nGSQ Then Return sPASS
        Return sMORE
    End Function
#End Region

End Class
