Imports System.ComponentModel
Imports System.Windows

Partial Public Class F_Cal
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.

    ''' <summary>
    ''' Upper bound 12 gives 13 slots, indexed 0 to 12, one per head. The arrays below use the same
    ''' first index.
    ''' </summary>
    Public L_Head(12) As Label
    Public L_MeaPr(12, 1) As Label
    Public G_Zero(12) As C1.Win.C1Gauge.C1Gauge
    Public GL_Zero(12) As C1.Win.C1Gauge.C1LinearGauge
    Public L_CalPr(12, 5) As Label
    Public L_MeaVo(12, 4) As Label
    Public oHead(12) As C_CalibAnz
    Public CalToWrite As Boolean = False

    Private CalModus As Boolean = True
    Private CalButtonText As String = ""
    Private Tmp As String = ""
    Private GaugeIsOnScreen As Boolean = True ' I had to create this boolean to determine when the gauge is no longer on screen to stop updating it, otherwise it caused screen flickering
    Private MachineCount As Byte = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base Dispose even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
