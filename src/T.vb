''' <summary>
''' A floating trace window that shows diagnostic text in a grid of 6 columns by 25 rows of designer
''' labels. Z scrolls a log in column 1. P writes a fixed row, with a per-row counter in column 2.
''' ZC and PC do the same but first mark a channel label in column 0 green, and forward the text
''' only for the channel picked by clicking that label. A pause button stops screen updates while
''' Count keeps counting. TraceRX2Burst and TraceSelect2Init resize the window and fill it with two
''' specialised layouts.
''' </summary>
Public Class T
    ''' <summary>
    ''' While False, Z and P skip all label and CountHold updates, but Count still grows, so the gap
    ''' between the two counters shows how much was hidden.
    ''' </summary>
    Private AusgabeRun As Boolean = True
    ''' <summary>
    ''' Indexed (column, row); filled with the designer labels in Tr_Load, so any index call before
    ''' Load has run meets an empty slot.
    ''' </summary>
    Private aL(5, 24) As Label
    ''' <summary>
    ''' One counter per row, bumped each time P writes that row and shown in column 2.
    ''' </summary>
    Private aC(24) As Long
    Dim Count As Int64 = 0
    Dim CountHold As Int64 = 0
    Dim TimeBegin As Date = Date.Now
    ''' <summary>
    ''' Row limit for P_RowPos; Tsize overwrites it with its row count.
    ''' </summary>
    Dim Hoehe As Int16 = 24
    Dim BisZeile As Byte = 24

    Public Sub Z(Ausgabe As String)
        ' Setting Visible first shows the form and, on its first showing, raises Load, so aL is
        ' filled before P-style callers index it.
        Visible = True
        If AusgabeRun Then
            ' Moves each row's text up one label, dropping row 0, so the newest line always sits
            ' in row 24.
            L_1_0.Text = L_1_1.Text
            L_1_1.Text = L_1_2.Text
            L_1_2.Text = L_1_3.Text
            L_1_3.Text = L_1_4.Text
            L_1_4.Text = L_1_5.Text
            L_1_5.Text = L_1_6.Text
            L_1_6.Text = L_1_7.Text
            L_1_7.Text = L_1_8.Text
            L_1_8.Text = L_1_9.Text
            L_1_9.Text = L_1_10.Text
            L_1_10.Text = L_1_11.Text
            L_1_11.Text = L_1_12.Text
            L_1_12.Text = L_1_13.Text
            L_1_13.Text = L_1_14.Text
            L_1_14.Text = L_1_15.Text
            L_1_15.Text = L_1_16.Text
            L_1_16.Text = L_1_17.Text
            L_1_17.Text = L_1_18.Text
            L_1_18.Text = L_1_19.Text
            L_1_19.Text = L_1_20.Text
            L_1_20.Text = L_1_21.Text
            L_1_21.Text = L_1_22.Text
            L_1_22.Text = L_1_23.Text
            L_1_23.Text = L_1_24.Text
            L_1_24.Text = Ausgabe
            CountHold += 1
            L_CountHold.Text = CountHold
        End If
        Count += 1
        L_Count.Text = Count
    End Sub

    ''' <summary>
    ''' C must be 0 to 24 because it indexes column 0; the green mark stays until a left click on
    ''' L_AC turns all marks red again, showing which channels have reported since then.
    ''' </summary>
    Public Sub ZC(ByRef C As Byte, ByRef Ausgabe As String)
        Visible = True
        aL(0, C).ForeColor = Color.Green
        ' TraceChannel starts at 255, which matches no clickable channel, so nothing is forwarded
        ' until a channel label is clicked.
        If TraceChannel = C Then
            Z(Ausgabe)
        End If
    End Sub

    ''' <summary>
    ''' Pos picks the row (0 to 24) in column 1; unlike Z, nothing scrolls, so repeated calls with
    ''' one Pos overwrite the same line while aC counts them.
    ''' </summary>
    Public Sub P(Pos As Byte, Ausgabe As String)
        Visible = True

        If AusgabeRun Then
            aL(1, Pos).Text = Ausgabe
            aC(Pos) += 1
            aL(2, Pos).Text = aC(Pos).ToString

            CountHold += 1
            L_CountHold.Text = CountHold
        End If
        Count += 1
        L_Count.Text = Count
    End Sub

    Public Sub PC(ByRef C As Byte, Pos As Byte, ByRef Ausgabe As String)
        Visible = True
        aL(0, C).ForeColor = Color.Green
        If TraceChannel = C Then
            P(Pos, Ausgabe)
        End If
    End Sub

    ''' <summary>
    ''' Writes any cell with no counter, pause check or Visible; it relies on an earlier call having
    ''' shown the form so aL is filled.
    ''' </summary>
    Public Sub PX(Spalte As Byte, Zeile As Byte, Ausgabe As String)
        aL(Spalte, Zeile).Text = Ausgabe
    End Sub

    Public Sub TimeZero()
        ' TimeBegin is also set when the form object is created, so elapsed times before any
        ' TimeZero count from construction.
        TimeBegin = DateTime.Now
    End Sub
    Public Sub Z_TimeSec()
        Z("Seconds:" & Date.Now.Subtract(TimeBegin).TotalSeconds.ToString)
    End Sub
    Public Sub P_TimeSec(Pos As Byte)
        P(Pos, "Seconds:" & Date.Now.Subtract(TimeBegin).TotalSeconds.ToString)
    End Sub
    Public Sub Z_TimeFormat()
        Dim dif As System.TimeSpan = Date.Now.Subtract(TimeBegin)
        ' Example: 1 day, 2 h, 3 min, 4 s, 5 ms gives "1-02:03:04:005"; days are not padded.
        Z(dif.Days & "-" & dif.Hours.ToString("00") & ":" & dif.Minutes.ToString("00") & ":" & dif.Seconds.ToString("00") & ":" & dif.Milliseconds.ToString("000"))
    End Sub
    Public Sub P_TimeFormat(Pos As Byte)
        Dim dif As System.TimeSpan = Date.Now.Subtract(TimeBegin)
        P(Pos, dif.Days & "-" & dif.Hours.ToString("00") & ":" & dif.Minutes.ToString("00") & ":" & dif.Seconds.ToString("00") & ":" & dif.Milliseconds.ToString("000"))
    End Sub


    ''' <summary>
    ''' A negative W takes the full working-area width; a negative H keeps the current height and
    ''' leaves BisZeile alone. Example: H = 7 gives 7*14+89 = 187 pixels high and BisZeile 7.
    ''' </summary>
    Public Sub Tsize(Optional W As Int32 = -1, Optional H As Int32 = -1)
        Dim w16 As Int16 = If(W >= 0, W, Screen.PrimaryScreen.WorkingArea.Size.Width)
        Dim h16 As Int16 = If(H >= 0, H * 14 + 89, Height)
        Me.Size = New Point(w16, h16)
        If H >= 0 Then BisZeile = CType(H, Byte)
    End Sub
    ''' <summary>
    ''' Corner codes are placed against the primary screen's working area using the current Size, so
    ''' call Tsize first; an unknown code leaves Location unchanged.
    ''' </summary>
    Public Sub Pos(Pos As String)
        Select Case Pos
            Case "ul"
                Location = New Point(0, Screen.PrimaryScreen.WorkingArea.Height - Size.Height)
            Case "ol"
                Location = New Point(0, 0)
            Case "or"
                Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - Size.Width, 0)
            Case "ur"
                Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - Size.Width, Screen.PrimaryScreen.WorkingArea.Height - Size.Height)
        End Select
    End Sub






    ''' <summary>
    ''' Lays out rows 0 to BisZeile of one column: new X and width, Y and height kept, shown, and
    ''' given text and tooltip. A BisZeile above 24 would index past aL.
    ''' </summary>
    Public Sub P_RowPos(ColNr As Byte, Colpos As UInt16, Usize As UInt16, Optional Col As Color = Nothing, Optional Text As String = "", Optional TT As String = "")
        Visible = True
        ' Static, so a single ToolTip is shared by every call and its label registrations build up
        ' across layouts.
        Static TT2 As New System.Windows.Forms.ToolTip
        For Zeile As Byte = 0 To BisZeile
            aL(ColNr, Zeile).Location = New Point(Colpos, aL(ColNr, Zeile).Location.Y)
            aL(ColNr, Zeile).Size = 
            New Point(Usize, aL(ColNr, Zeile).Size.Height)
            aL(ColNr, Zeile).Visible = True
            ' An omitted Col is the default (empty) Color, so the background is only changed when
            ' a real colour is passed.
            If Col <> Nothing Then
                aL(ColNr, Zeile).BackColor = Col
            End If
            aL(ColNr, Zeile).Text = Text
            TT2.SetToolTip(aL(ColNr, Zeile), TT)
        Next
    End Sub

    Public Sub PS2L()
        ' Restores a two-column layout: counters at x 26 and text at x 100, both cleared and
        ' tinted.
        P_RowPos(1, 100, 70, Color.FromArgb(255, 255, 255, 230), "", "")
        P_RowPos(2, 26, 70, Color.FromArgb(255, 255, 230, 230), "", "")
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        AusgabeRun = Not AusgabeRun
        ' Green means output is live, coral means paused.
        Button1.BackColor = If(AusgabeRun, Color.LightGreen, Color.Coral)

    End Sub
    Private Sub Tr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Run before aL is filled; it only needs the designer Size.
        Pos("ul")

        aL(0, 0) = L_00
        aL(0, 1) = L_01
        aL(0, 2) = L_02
        aL(0, 3) = L_03
        aL(0, 4) = L_04
        aL(0, 5) = L_05
        aL(0, 6) = L_06
        aL(0, 7) = L_07
        aL(0, 8) = L_08
        aL(0, 9) = L_09
        aL(0, 10) = L_10
        aL(0, 11) = L_11
        aL(0, 12) = L_12
        aL(0, 13) = L_13
        aL(0, 14) = L_14
        aL(0, 15) = L_15
        aL(0, 16) = L_16
        aL(0, 17) = L_17
        aL(0, 18) = L_18
        aL(0, 19) = L_19
        aL(0, 20) = L_20
        aL(0, 21) = L_21
        aL(0, 22) = L_22
        aL(0, 23) = L_23
        aL(0, 24) = L_24

        aL(1, 0) = L_1_0
        aL(1, 1) = L_1_1
        aL(1, 2) = L_1_2
        aL(1, 3) = L_1_3
        aL(1, 4) = L_1_4
        aL(1, 5) = L_1_5
        aL(1, 6) = L_1_6
        aL(1, 7) = L_1_7
        aL(1, 8) = L_1_8
        aL(1, 9) = L_1_9
        aL(1, 10) = L_1_10
        aL(1, 11) = L_1_11
        aL(1, 12) = L_1_12
        aL(1, 13) = L_1_13
        aL(1, 14) = L_1_14
        aL(1, 15) = L_1_15
        aL(1, 16) = L_1_16
        aL(1, 17) = L_1_17
        aL(1, 18) = L_1_18
        aL(1, 19) = L_1_19
        aL(1, 20) = L_1_20
        aL(1, 21) = L_1_21
        aL(1, 22) = L_1_22
        aL(1, 23) = L_1_23
        aL(1, 24) = L_1_24

        aL(2, 0) = L_2_0
        aL(2, 1) = L_2_1
        aL(2, 2) = L_2_2
        aL(2, 3) = L_2_3
        aL(2, 4) = L_2_4
        aL(2, 5) = L_2_5
        aL(2, 6) = L_2_6
        aL(2, 7) = L_2_7
        aL(2, 8) = L_2_8
        aL(2, 9) = L_2_9
        aL(2, 10) = L_2_10
        aL(2, 11) = L_2_11
        aL(2, 12) = L_2_12
        aL(2, 13) = L_2_13
        aL(2, 14) = L_2_14
        aL(2, 15) = L_2_15
        aL(2, 16) = L_2_16
        aL(2, 17) = L_2_17
        aL(2, 18) = L_2_18
        aL(2, 19) = L_2_19
        aL(2, 20) = L_2_20
        aL(2, 21) = L_2_21
        aL(2, 22) = L_2_22
        aL(2, 23) = L_2_23
        aL(2, 24) = L_2_24

        aL(3, 0) = L_3_0
        aL(3, 1) = L_3_1
        aL(3, 2) = L_3_2
        aL(3, 3) = L_3_3
        aL(3, 4) = L_3_4
        aL(3, 5) = L_3_5
        aL(3, 6) = L_3_6
        aL(3, 7) = L_3_7
        aL(3, 8) = L_3_8
        aL(3, 9) = L_3_9
        aL(3, 10) = L_3_10
        aL(3, 11) = L_3_11
        aL(3, 12) = L_3_12
        aL(3, 13) = L_3_13
        aL(3, 14) = L_3_14
        aL(3, 15) = L_3_15
        aL(3, 16) = L_3_16
        aL(3, 17) = L_3_17
        aL(3, 18) = L_3_18
        aL(3, 19) = L_3_19
        aL(3, 20) = L_3_20
        aL(3, 21) = L_3_21
        aL(3, 22) = L_3_22
        aL(3, 23) = L_3_23
        aL(3, 24) = L_3_24

        aL(4, 0) = L_4_0
        aL(4, 1) = L_4_1
        aL(4, 2) = L_4_2
        aL(4, 3) = L_4_3
        aL(4, 4) = L_4_4
        aL(4, 5) = L_4_5
        aL(4, 6) = L_4_6
        aL(4, 7) = L_4_7
        aL(4, 8) = L_4_8
        aL(4, 9) = L_4_9
        aL(4, 10) = L_4_10
        aL(4, 11) = L_4_11
        aL(4, 12) = L_4_12
        aL(4, 13) = L_4_13
        aL(4, 14) = L_4_14
        aL(4, 15) = L_4_15
        aL(4, 16) = L_4_16
        aL(4, 17) = L_4_17
        aL(4, 18) = L_4_18
        aL(4, 19) = L_4_19
        aL(4, 20) = L_4_20
        aL(4, 21) = L_4_21
        aL(4, 22) = L_4_22
        aL(4, 23) = L_4_23
        aL(4, 24) = L_4_24

        aL(5, 0) = L_5_0
        aL(5, 1) = L_5_1
        aL(5, 2) = L_5_2
        aL(5, 3) = L_5_3
        aL(5, 4) = L_5_4
        aL(5, 5) = L_5_5
        aL(5, 6) = L_5_6
        aL(5, 7) = L_5_7
        aL(5, 8) = L_5_8
        aL(5, 9) = L_5_9
        aL(5, 10) = L_5_10
        aL(5, 11) = L_5_11
        aL(5, 12) = L_5_12
        aL(5, 13) = L_5_13
        aL(5, 14) = L_5_14
        aL(5, 15) = L_5_15
        aL(5, 16) = L_5_16
        aL(5, 17) = L_5_17
        aL(5, 18) = L_5_18
        aL(5, 19) = L_5_19
        aL(5, 20) = L_5_20
        aL(5, 21) = L_5_21
        aL(5, 22) = L_5_22
        aL(5, 23) = L_5_23
        aL(5, 24) = L_5_24
    End Sub

    Private Sub T_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Clearing TraceRX2 stops TraceRX2Burst from drawing after the window has been closed.
        TraceRX2 = False
        TraceSelect = 0

    End Sub
    ''' <summary>
    ''' Channel whose ZC/PC calls reach the screen; 255 means none.
    ''' </summary>
    Public TraceChannel As Byte = Byte.MaxValue
    Public Length(96) As Integer
    Public TraceRX2 As Boolean = False
    Public First As Boolean = False
    ''' <summary>
    ''' Set to 2 by TraceSelect2Init and back to 0 on close.
    ''' </summary>
    Public TraceSelect As Byte = 0

    ''' <summary>
    ''' Text segments for one record, rebuilt per loop pass in TraceRX2Burst.
    ''' </summary>
    Dim RX2lp As String
    Dim RX2pr As String
    Dim RX2ke As String

    Dim RX2sp As String
    Dim RX2sl As String
    Dim RX2sc As String
    Dim RX2oc As String
    Dim RX2om As String
    Dim RX2ob As String

    ''' <summary>
    ''' Decodes M_Var_BT.RX2, the first RX2ind bytes, as 6-byte records. Row 0 shows the count, row
    ''' 1 a hex dump from M_1.aByte2Hex3vb over the buffer start, and each record lands in row
    ''' i/6+2.
    ''' </summary>
    Public Sub TraceRX2Burst()
        If TraceRX2 Then
            ' Width 960, height 7*14+89 = 187 pixels.
            Tsize(960, 7)
            P(0, "RX2ind: " & M_Var_BT.RX2ind.ToString)
            ' The 40 trailing spaces pad the line so the end of a longer earlier text does not
            ' show past it.
            P(1, M_1.aByte2Hex3vb(M_Var_BT.RX2, 0, 40) & Strings.StrDup(40, " "))
            ' Records start at bytes 0, 6, 12 and so on, giving rows 2, 3, 4 and so on; rows stop
            ' at 24, so at most 23 records fit (i up to 132).
            For i As Integer = 0 To M_Var_BT.RX2ind - 1 Step 6
                ' LiP is the high nibble of byte i+1, in the range 0 to 15. The division is exact
                ' because the low bits are masked off.
                RX2lp = "   LiP:" & M_1.I2Str((M_Var_BT.RX2(i + 1) And 240) / 16, 2)
                ' PRE is 12 bits: the low nibble of byte i+1 times 256, plus byte i+2. Example:
                ' 0x35 and 0x10 give LiP 3 and PRE 5*256+16 = 1296.
                RX2pr = "   PRE:" & M_1.I2Str((M_Var_BT.RX2(i + 1) And 15) * 256 + M_Var_BT.RX2(i + 2), 4)
                RX2ke = "   Key:" & M_1.I2Str(M_Var_BT.RX2(i + 3), 3)

                ' Byte i+4 is a flag byte; bits 1, 4, 8, 32, 64 and 128 each show "X" when set.
                ' Bit 2 and bit 16 are not shown.
                RX2sl = "   SLP:" & If((M_Var_BT.RX2(i + 4) And 1) <> 0, "X", " ")
                RX2sp = "   SPR:" & If((M_Var_BT.RX2(i + 4) And 4) <> 0, "X", " ")
                RX2sc = "   SCU:" & If((M_Var_BT.RX2(i + 4) And 8) <> 0, "X", " ")
                RX2oc = "   OCU:" & If((M_Var_BT.RX2(i + 4) And 32) <> 0, "X", " ")
                RX2om = "   OMA:" & If((M_Var_BT.RX2(i + 4) And 64) <> 0, "X", " ")
                RX2ob = "   OBL:" & If((M_Var_BT.RX2(i + 4) And 128) <> 0, "X", " ")

                ' Segments are joined in the order SLP, SPR, SCU, OBL, OMA, OCU, not in bit order.
                ' Because i is a multiple of 6, i/6 is whole before it becomes the row byte.
                P(i / 6 + 2, M_1.aByte2Hex3vb(M_Var_BT.RX2, i, i + 5) & RX2lp & RX2pr & RX2ke & RX2sl & RX2sp & RX2sc & RX2ob & RX2om & RX2oc)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Builds a counter table: text in column 1 and three tinted counter columns with tooltips, in
    ''' a 600-wide, 5*14+89 = 159-pixel window.
    ''' </summary>
    Public Sub TraceSelect2Init()
        Visible = True

        TraceSelect = 2

        Tsize(600, 5)
        ' P_RowPos also writes "0" into row 0, so the PX header calls below must come after it to
        ' take that row.
        P_RowPos(2, 250, 70, Color.FromArgb(255, 255, 255, 230), "0", "Total calls of this head")
        P_RowPos(3, 425, 70, Color.FromArgb(255, 255, 230, 255), "0", "Number of Checksum faults")
        P_RowPos(4, 500, 70, Color.FromArgb(255, 230, 255, 255), "0", "Number of no responces")
        PX(2, 0, "Calls")
        PX(3, 0, "CheckSum")
        PX(4, 0, "No Answer")
    End Sub

    Private Sub L_AC_MouseClick(sender As Object, e As MouseEventArgs) Handles L_AC.MouseClick
        ' A left click resets column 1 to placeholder "Line n" texts and turns every channel mark
        ' red. Any other button stops channel forwarding by choosing 255.
        If e.Button = MouseButtons.Left Then
            For Zeile As Byte = 0 To 24
                aL(1, Zeile).Text = "Line " & Zeile.ToString
                aL(0, Zeile).ForeColor = Color.Red
            Next
        Else
            TraceChannel = Byte.MaxValue
            L_Channel.Text = "Channel 255"
        End If
    End Sub

    ''' <summary>
    ''' Each column-0 label click makes its own row number the traced channel for ZC and PC, and
    ''' shows it in L_Channel.
    ''' </summary>
    Private Sub L_00_MouseClick(sender As Object, e As MouseEventArgs) Handles L_00.MouseClick
        TraceChannel = 0
        L_Channel.Text = "0"
    End Sub
    Private Sub L_01_MouseClick(sender As Object, e As MouseEventArgs) Handles L_01.MouseClick
        TraceChannel = 1
        L_Channel.Text = "1"
    End Sub
    Private Sub L_02_MouseClick(sender As Object, e As MouseEventArgs) Handles L_02.MouseClick
        TraceChannel = 2
        L_Channel.Text = "2"
    End Sub

    Private Sub L_03_MouseClick(sender As Object, e As MouseEventArgs) Handles L_03.MouseClick
        TraceChannel = 3
        L_Channel.Text = "3"
    End Sub

    Private Sub L_04_MouseClick(sender As Object, e As MouseEventArgs) Handles L_04.MouseClick
        TraceChannel = 4
        L_Channel.Text = "4"
    End Sub

    Private Sub L_05_MouseClick(sender As Object, e As MouseEventArgs) Handles L_05.MouseClick
        TraceChannel = 5
        L_Channel.Text = "5"
    End Sub

    Private Sub L_06_MouseClick(sender As Object, e As MouseEventArgs) Handles L_06.MouseClick
        TraceChannel = 6
        L_Channel.Text = "6"
    End Sub

    Private Sub L_07_MouseClick(sender As Object, e As MouseEventArgs) Handles L_07.MouseClick
        TraceChannel = 7
        L_Channel.Text = "7"
    End Sub

    Private Sub L_08_MouseClick(sender As Object, e As MouseEventArgs) Handles L_08.MouseClick
        TraceChannel = 8
        L_Channel.Text = "8"
    End Sub

    Private Sub L_09_MouseClick(sender As Object, e As MouseEventArgs) Handles L_09.MouseClick
        TraceChannel = 9
        L_Channel.Text = "9"
    End Sub

    Private Sub L_10_MouseClick(sender As Object, e As MouseEventArgs) Handles L_10.MouseClick
        TraceChannel = 10
        L_Channel.Text = "10"
    End Sub

    Private Sub L_11_MouseClick(sender As Object, e As MouseEventArgs) Handles L_11.MouseClick
        TraceChannel = 11
        L_Channel.Text = "11"
    End Sub

    Private Sub L_12_MouseClick(sender As Object, e As MouseEventArgs) Handles L_12.MouseClick
        TraceChannel = 12
        L_Channel.Text = "12"
    End Sub

    Private Sub L_13_MouseClick(sender As Object, e As MouseEventArgs) Handles L_13.MouseClick
        TraceChannel = 13
        L_Channel.Text = "13"
    End Sub

    Private Sub L_14_MouseClick(sender As Object, e As MouseEventArgs) Handles L_14.MouseClick
        TraceChannel = 14
        L_Channel.Text = "14"

    End Sub

    Private Sub L_15_MouseClick(sender As Object, e As MouseEventArgs) Handles L_15.MouseClick
        TraceChannel = 15
        L_Channel.Text = "15"
    End Sub

    Private Sub L_16_MouseClick(sender As Object, e As MouseEventArgs) Handles L_16.MouseClick
        TraceChannel = 16
        L_Channel.Text = "16"
    End Sub

    Private Sub L_17_MouseClick(sender As Object, e As MouseEventArgs) Handles L_17.MouseClick
        TraceChannel = 17
        L_Channel.Text = "17"
    End Sub

    Private Sub L_18_MouseClick(sender As Object, e As MouseEventArgs) Handles L_18.MouseClick
        TraceChannel = 18
        L_Channel.Text = "18"
    End Sub

    Private Sub L_19_MouseClick(sender As Object, e As MouseEventArgs) Handles L_19.MouseClick
        TraceChannel = 19
        L_Channel.Text = "19"
    End Sub

    Private Sub L_20_MouseClick(sender As Object, e As MouseEventArgs) Handles L_20.MouseClick
        TraceChannel = 20
        L_Channel.Text = "20"
    End Sub

    Private Sub L_21_MouseClick(sender As Object, e As MouseEventArgs) Handles L_21.MouseClick
        TraceChannel = 21
        L_Channel.Text = "21"
    End Sub

    Private Sub L_22_MouseClick(sender As Object, e As MouseEventArgs) Handles L_22.MouseClick
        TraceChannel = 22
        L_Channel.Text = "22"
    End Sub

    Private Sub L_23_MouseClick(sender As Object, e As MouseEventArgs) Handles L_23.MouseClick
        TraceChannel = 23
        L_Channel.Text = "23"
    End Sub

    Private Sub L_24_MouseClick(sender As Object, e As MouseEventArgs) Handles L_24.MouseClick
        TraceChannel = 24
        L_Channel.Text = "24"
    End Sub
End Class
