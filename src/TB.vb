' Keeps ten independent text logs, numbered 0 to 9, in one window that shows one of them at a
' time. Callers write through CZ (or Z and CZS, which also position or switch the window); CZ
' expands placeholders, counts lines and appends to the channel's buffers. The active channel is
' redisplayed through ShowText, which the key handler, channel switching and visibility changes
' also call. WriteLog and WriteLogInterval save a channel's full buffer to a text file named after
' the time its log started.
Partial Public Class TB

    Private ChannelAkt As Byte = 0
    ''' <summary>
    ''' Per channel: aText1 holds the whole log, aText2 only the last entry, aText3 an optional
    ''' window title.
    ''' </summary>
    Private aText1() As String = {"", "", "", "", "", "", "", "", "", ""}
    Private aText2() As String = {"", "", "", "", "", "", "", "", "", ""}
    Private aText3() As String = {"", "", "", "", "", "", "", "", "", ""}
    Public Counter(9) As Short

    Private NewLog(9) As Boolean
    Private aLogStart() As Date = {Date.Now, Date.Now, Date.Now, Date.Now, Date.Now, Date.Now, Date.Now, Date.Now, Date.Now, Date.Now}
    Private aLastSave() As Date = {Date.Now, Date.Now, Date.Now, Date.Now, Date.Now, Date.Now, Date.Now, Date.Now, Date.Now, Date.Now}

    ''' <param name="Ausgabe">Ausgabetext</param>
    ''' <param name="w">Breite in Pixel</param>
    ''' <param name="h">Höhe in Pixel</param>
    ''' <param name="x">Positionierung Oben Rechts=1,Unten Rechts(default)=2,Unten Links=3,Oben Links=4 </param>
    ''' <param name="y">Y-Kooridnater optional</param>
    Public Sub Z(ByVal Ausgabe As String, Optional ByVal w As Short = 400, Optional ByVal h As Short = 400, Optional ByVal x As Short = 2, Optional ByVal y As Short = -1, Optional ByVal WrSv As Boolean = True)
        TraceShow(w, h, x, y)
        ChannelChoice(9)
        CZ(9, Ausgabe, 255, WrSv)
    End Sub

    ''' <param name="ChNr">Kanalnummer von 0-9</param>
    ''' <param name="Ausgabe">Ausgabetext</param>
    ''' <param name="Maxlines">Maximale Anzahl von Zeilen an Ausgabetexten (bzw.0=unbegrenzt)</param>
    ''' <param name="ZnWrZv">Zeilennummer und Zeilenvorschub (ZnWrZv=True) oder Ausgabetext als Euquivalent eines TextBox1.Text & "some Text"</param>
    Public Sub CZS(ByVal ChNr As Byte, ByVal Ausgabe As String, Optional ByVal Maxlines As UShort = 255, Optional ByVal ZnWrZv As Boolean = True)
        CZ(ChNr, Ausgabe, Maxlines, ZnWrZv)
        ChannelChoice(ChNr)
        Me.Visible = True
    End Sub
    Public Sub CZ(ByVal ChNr As Byte, ByVal Ausgabe As String, Optional ByVal Maxlines As UShort = 255, Optional ByVal ZnWrZv As Boolean = True)
        ' Maxlines 0 means no limit; with 255, the 256th call is dropped until the counter is
        ' reset by CZZ, Clear or Ctrl+D.
        If Counter(ChNr) < Maxlines Or Maxlines = 0 Then
            If Counter(ChNr) = 0 Then
                ' The first line after a reset sets the reference time for DateTimeDif:,
                ' TotSecDif: and the log file name.
                aLogStart(ChNr) = Date.Now
            End If
            If Counter(ChNr) < Short.MaxValue Then Counter(ChNr) += 1
            NewLog(ChNr) = True
            If Ausgabe.Contains("Line:") Then Ausgabe = Ausgabe.Replace("Line:", M_1.I2Str(Counter(ChNr), 4) & ":")
            If Ausgabe.Contains("DateTimeNow:") Then Ausgabe = Ausgabe.Replace("DateTimeNow:", M_1.DateTimeNow2Str())
            ' Placeholders are replaced before the optional line-number prefix, so "Line:" gets
            ' the already incremented count.
            If Ausgabe.Contains("DateTimeDif:") Then Ausgabe = Ausgabe.Replace("DateTimeDif:", M_1.DateTimeDif2Str(aLogStart(ChNr)))
            If Ausgabe.Contains("TotSecDif:") Then Ausgabe = Ausgabe.Replace("TotSecDif:", M_1.TotSecDif2Str(aLogStart(ChNr)))
            If ZnWrZv = True Then
                Ausgabe = M_1.I2Str(Counter(ChNr), 4) & ":" & Ausgabe & vbCrLf
            End If
            aText1(ChNr) += Ausgabe
            aText2(ChNr) = Ausgabe
            ' Other channels are only buffered and appear when selected through ChannelChoice.
            If ChNr = ChannelAkt Then
                ShowText()
            End If
        End If
    End Sub
    Public Sub CZZ(ByVal ChNr As Byte)
        Counter(ChNr) = 0
    End Sub
    Private Sub TextBox1_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox1.VisibleChanged
        ShowText()
    End Sub


    ''' <summary>
    ''' Does nothing while the form is hidden; the VisibleChanged handler catches up once it is
    ''' shown.
    ''' </summary>
    Private Sub ShowText()
        If Me.Visible Then
            TextBox2.Text = aText2(ChannelAkt)
            TextBox1.Text = aText1(ChannelAkt)
            TextBox1.Select(0, 0)
            TextBox2.Select(0, 0)

        End If
    End Sub
    Public Sub TraceShow(Optional ByVal w As Short = 400, Optional ByVal h As Short = 400, Optional ByVal x As Short = 2, Optional ByVal y As Short = -1)
        Dim kx, ky As Short

        kx = 0
        ky = 0
        ' y = -1 selects a screen corner by x; e.g. with x = 2, a working area width of 1920 and w
        ' = 400, kx = 1520. Any other y makes x and y plain coordinates, and an x outside 1 to 4
        ' leaves the corner at 0,0.
        If y = -1 Then
            If x = 1 Then
                kx = My.Computer.Screen.WorkingArea.Width - w
                ky = 0
            ElseIf x = 2 Then
                kx = My.Computer.Screen.WorkingArea.Width - w
                ky = My.Computer.Screen.WorkingArea.Height - h
            ElseIf x = 3 Then
                kx = 0
                ky = My.Computer.Screen.WorkingArea.Height - h
            ElseIf x = 4 Then
                kx = 0
                ky = 0
            End If
        Else
            kx = x
            ky = y
        End If

        Me.Visible = True
        Me.Location = New Point(kx, ky)
        Me.Size = New Point(w, h)

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If "0" <= e.KeyChar And e.KeyChar <= "9" Then
            ChannelChoice(Val(e.KeyChar))
        ElseIf Asc(e.KeyChar) = 4 Then 'Ctrl + d
            aText1(ChannelAkt) = ""
            aText2(ChannelAkt) = ""
            Counter(ChannelAkt) = 0
            ShowText()
        End If
    End Sub
    Private Sub ChannelChoice(ByVal ChNr As Byte)
        If Not aText3(ChNr) = "" Then
            Me.Text = aText3(ChNr)
        Else
            Me.Text = "TB Channel " & ChNr
        End If
        ChannelAkt = ChNr
        ShowText()
    End Sub
    Public Sub SetText(ByVal ChNr As Byte, ByVal Text As String)
        aText3(ChNr) = Text
    End Sub
    ''' <summary>
    ''' Does not refresh the display, so a cleared active channel still shows its old text until the
    ''' next ShowText.
    ''' </summary>
    Public Sub Clear(ByVal ChNr As Byte)
        Counter(ChNr) = 0
        aText1(ChNr) = ""
        aText2(ChNr) = ""
        aText3(ChNr) = ""
    End Sub
    Public Sub WriteLogInterval(ByVal ChNr As Byte, ByVal Path As String, ByVal FilePreFix As String, Optional ByVal WriteFileInfo As Boolean = False, Optional ByVal ZnCrLf As Boolean = True)
        If NewLog(ChNr) Then
            ' Saves only once the channel has logged something and more than oINI.Integer_0
            ' minutes have passed since the last save or since construction.
            If Date.Now.Subtract(aLastSave(ChNr)).TotalMinutes > oINI.Integer_0 Then
                WriteLog(ChNr, Path, FilePreFix, WriteFileInfo, ZnCrLf)
            End If
        End If
    End Sub
    Public Sub WriteLog(ByVal ChNr As Byte, ByVal Path As String, ByVal FilePreFix As String, Optional ByVal WriteFileInfo As Boolean = False, Optional ByVal ZnCrLf As Boolean = True)
        Dim sFileName As String

        ' Path is concatenated directly, so it must end with a separator. The name depends only on
        ' the log start time, so each save overwrites the same file until a reset starts a new
        ' log.
        sFileName = Path & FilePreFix & aLogStart(ChNr).ToString("-yyyyMMdd-HHmmss") & ".txt"
        IO.Directory.CreateDirectory(Path)
        If oINI.TraChAct.Contains(ChNr.ToString) Then
            aLastSave(ChNr) = Date.Now
            If WriteFileInfo Then
                ' Maxlines 0 keeps this note from being dropped, and it is written before the
                ' file, so the file contains it.
                CZ(ChNr, "Written to File: " & sFileName & vbCrLf, 0, ZnCrLf)
            End If
            IO.File.WriteAllText(sFileName, aText1(ChNr))
        End If
    End Sub
End Class
