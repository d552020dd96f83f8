Imports C1.Win.C1Chart
Imports System.IO.File
Imports System.IO

Partial Public Class F_TE
    Inherits System.Windows.Forms.Form

    ' Hier befinden sich die statischen Deklarationen zum Grafikfenster
    ' Es gibt 3 Volummarken und Grenzen und 10 Druckmarken
    Public M(16) As C1.Win.C1Chart.ChartDataSeries
    ''' <summary>
    ''' VB array bounds are inclusive, so (16) gives 17 slots, indices 0 to 16, the same as M.
    ''' </summary>
    Public MDX(16) As Single
    Public MDY(16) As Single
    ' Max sind 10 Marken gleichzeitig im Bild
    ' Bedeutung der Grafik-Markierungen:
    ' Int. Bezeichung    Nummer   Offset in der Dy-Tabelle        Kommentar
    ' Druck               1-10      0-9                         max. 10
    ' Strom (selten)     11         10                          ein 'Druck-Line'
    ' obere Grenze       12         11
    ' Sol/Ist Wert       13         12
    ' untere Grenze      14         13
    ' Volummarke         15         14 ... 16                   max. 3
    ' Temperatur         16         17 ... 20                   Reserve  Pumpe
    ' Temperatur         17         21 ... 24                   Gehäuse  Membran

    Public MDS() As String = {"", "-", "-", "-", "-", "-", "-", "-", "-", "-", "-", "-", "-"}

    ' run uterscheidet ob der jeweilige Kanal gestartet ist oder nicht.
    Public run(12) As Boolean
    ''' <summary>
    ''' Declared with (12), these per-head arrays have 13 slots, indices 0 to 12, matching the 13
    ''' entries of MDS.
    ''' </summary>
    Public StartTime(12) As Long
    Public oHead(12) As C_Head
    Public L_Start(12), L_HeaNr(12) As Label
    Public CB_Mark(12) As CheckBox
    Public L_StZyk(12), L_OL(12), L_OM(12), L_OR(12), L_UL(12), L_UM(12), L_UR(12), L_Press(12), L_Speed(12), L_Volum(12), L_Error(12) As Label
    Public GrafikExist As Boolean = False
    Public RL As Integer = 0
    Public fsm As New FileInfo("c:\sm.txt")

    Public nRunningsHeads As Byte = 0
    Public nVisible As UInteger = 0
    Public ShowTakt As Byte = 0
    Private lStatRefresh As Boolean = False
    Private Chart1Key As Byte = 18
    'Hier sind die Grenzeinstellungen
    ' Kreuz unten = oberes Kreuz    = 0xF0000000+12
    ' Kreuz Mitte = 0xF0000000+11
    ' Kreuz unten = unteres Kreuz   = 0xF0000000+10

    Private VolumMin As Short = 0 'Grenzen der Stromskale im Grafikdisplay
    ''' <summary>
    ''' This runs as a field initializer when the form is constructed, so M_Var_LAB.oINI must be set
    ''' first and ScaleVolume must fit the Short range, or CShort throws.
    ''' </summary>
    Private VolumMax As Short = CShort(M_Var_LAB.oINI.ScaleVolume)

    Private nAnz As Integer = 0

    Private ReadOnly nKSW As Integer = 2 ' Grafk KopfNr
    Private ReadOnly HPPR As New Pen(System.Drawing.Color.Red)
    Private ReadOnly HPPY As New Pen(System.Drawing.Color.Yellow)
    Private ReadOnly HPPG As New Pen(System.Drawing.Color.Green)
    Private ReadOnly HPPB As New Pen(System.Drawing.Color.Black)

    Private ReadOnly HPVR As New Pen(System.Drawing.Color.Red)
    Private ReadOnly HPVY As New Pen(System.Drawing.Color.Yellow)
    Private ReadOnly HPVG As New Pen(System.Drawing.Color.Green)
    Private ReadOnly HPVB As New Pen(System.Drawing.Color.Black)
    Public cRes As String = ""
    Public cDES As String = "Test Description"
    Public iResAnz As Integer = 0
    ''' <summary>
    ''' This starts as an empty array rather than Nothing, so Length is 0 and loops over it run zero
    ''' times.
    ''' </summary>
    Public aRes() As Res = {}

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally calls the base Dispose even if components.Dispose throws; when disposing is
        ' False only the base is called.
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird von Designer benötigt.

End Class
