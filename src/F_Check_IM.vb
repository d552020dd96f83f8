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

End Class
