<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Check_IM
    Inherits System.Windows.Forms.Form

    'Die Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the designer has no container-owned parts. When
            ' disposing is False (the finalizer path), managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs in Finally, so the base form still releases its handle and child controls
            ' even if disposing the component list throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents L_OM_12 As System.Windows.Forms.Label
    Friend WithEvents L_OM_11 As System.Windows.Forms.Label
    Friend WithEvents L_OM_10 As System.Windows.Forms.Label
    Friend WithEvents L_OM_09 As System.Windows.Forms.Label
    Friend WithEvents L_OM_08 As System.Windows.Forms.Label
    Friend WithEvents L_OM_07 As System.Windows.Forms.Label
    Friend WithEvents L_OM_06 As System.Windows.Forms.Label
    Friend WithEvents L_OM_05 As System.Windows.Forms.Label
    Friend WithEvents L_OM_04 As System.Windows.Forms.Label
    Friend WithEvents L_OM_03 As System.Windows.Forms.Label
    Friend WithEvents L_OM_02 As System.Windows.Forms.Label
    Friend WithEvents L_OM_01 As System.Windows.Forms.Label
    Friend WithEvents L_OR_12 As System.Windows.Forms.Label
    Friend WithEvents L_OR_11 As System.Windows.Forms.Label
    Friend WithEvents L_OR_10 As System.Windows.Forms.Label
    Friend WithEvents L_OR_09 As System.Windows.Forms.Label
    Friend WithEvents L_OR_08 As System.Windows.Forms.Label
    Friend WithEvents L_OR_07 As System.Windows.Forms.Label
    Friend WithEvents L_OR_06 As System.Windows.Forms.Label
    Friend WithEvents L_OR_05 As System.Windows.Forms.Label
    Friend WithEvents L_OR_04 As System.Windows.Forms.Label
    Friend WithEvents L_OR_03 As System.Windows.Forms.Label
    Friend WithEvents L_OR_02 As System.Windows.Forms.Label
    Friend WithEvents L_OR_01 As System.Windows.Forms.Label
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip

    ''' <summary>
    ''' These arrays are declared without a size, so each one is Nothing until it is assigned.
    ''' Indexing one before that throws a NullReferenceException.
    ''' </summary>
    Dim MaschineEin() As Byte
    Dim GaugeButtons() As C1.Win.C1Gauge.C1LinearGauge
    Dim GaugePressur() As C1.Win.C1Gauge.C1LinearGauge
    Dim OnOff() As Label
    Dim LiSen() As Label
    Dim BulPr() As Label
    Dim CupUp() As Label

    ''' <summary>
    ''' InitializeComponent must run first, because every control field above is Nothing until it
    ''' does.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub F_Check_IM_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Slot 0 of each array holds M_Var_LAB.oD, so head numbers 1 to 12 index the arrays directly.
        MaschineEin = New Byte(12) {}
        GaugeButtons = New C1.Win.C1Gauge.C1LinearGauge() {M_Var_LAB.oD, C1LinearGauge01, C1LinearGauge02, C1LinearGauge03, C1LinearGauge04, C1LinearGauge05, C1LinearGauge06, C1LinearGauge07, C1LinearGauge08, C1LinearGauge09, C1LinearGauge10, C1LinearGauge11, C1LinearGauge12}
        GaugePressur = New C1.Win.C1Gauge.C1LinearGauge() {M_Var_LAB.oD, C1LinearGauge21, C1LinearGauge22, C1LinearGauge23, C1LinearGauge24, C1LinearGauge25, C1LinearGauge26, C1LinearGauge27, C1LinearGauge28, C1LinearGauge29, C1LinearGauge30, C1LinearGauge31, C1LinearGauge32}
        OnOff = New Label() {M_Var_LAB.oD, Label01, Label02, Label03, Label04, Label05, Label06, Label07, Label08, Label09, Label10, Label11, Label12}
        LiSen = New Label() {M_Var_LAB.oD, L_OL_01, L_OL_02, L_OL_03, L_OL_04, L_OL_05, L_OL_06, L_OL_07, L_OL_08, L_OL_09, L_OL_10, L_OL_11, L_OL_12}
        BulPr = New Label() {M_Var_LAB.oD, L_OM_01, L_OM_02, L_OM_03, L_OM_04, L_OM_05, L_OM_06, L_OM_07, L_OM_08, L_OM_09, L_OM_10, L_OM_11, L_OM_12}
        CupUp = New Label() {M_Var_LAB.oD, L_OR_01, L_OR_02, L_OR_03, L_OR_04, L_OR_05, L_OR_06, L_OR_07, L_OR_08, L_OR_09, L_OR_10, L_OR_11, L_OR_12}
    End Sub

    Public Sub DO_ButtonControl()
        ' The timer may tick between the form becoming visible and its Shown event.
        If OnOff Is Nothing Then Exit Sub

        ' RX2 is read in records of six: head number, liter-pulse nibble and pressure high bits,
        ' pressure low byte, key byte, switch bits, checksum. Records whose head is outside 1 to 12
        ' are skipped.
        For i As Integer = 0 To RX2ind - 1 Step 6
            Dim h As Integer = RX2(i)
            If 1 <= h And h <= 12 Then
                GaugeButtons(h).Value = RX2(i + 3)
                ' 12-bit pressure: the low nibble of the second byte is the high part.
                GaugePressur(h).Value = 256 * (RX2(i + 1) And &HF) + RX2(i + 2)
                LiSen(h).BackColor = If(RX2(i + 4) And &H1, Color.Brown, Color.Transparent)
                BulPr(h).BackColor = If(RX2(i + 4) And &H4, Color.Green, Color.Transparent)
                CupUp(h).BackColor = If(RX2(i + 4) And &H8, Color.Blue, Color.Transparent)
                MaschineEin(h) = 4
            End If
        Next

        ' As on the test screen, a head counts as on for four ticks after its last record.
        For h As Integer = 1 To 12
            If MaschineEin(h) > 0 Then
                MaschineEin(h) -= 1
                OnOff(h).ForeColor = Color.White : OnOff(h).BackColor = Color.Green
            Else
                OnOff(h).ForeColor = Color.Black : OnOff(h).BackColor = SystemColors.Control
                GaugeButtons(h).Value = 0
                GaugePressur(h).Value = 0
                LiSen(h).BackColor = Color.Transparent
                BulPr(h).BackColor = Color.Transparent
                CupUp(h).BackColor = Color.Transparent
            End If
        Next
    End Sub

End Class
