' Declares the controls and a few working fields of a Windows Forms form, as one part of a partial
' class whose other parts hold the layout code and the event handlers. Most controls come in
' numbered sets of twelve: several label series, header labels, and pairs of gauge containers and
' linear gauges. The gauge and linear gauge types come from the ComponentOne gauge library, and
' the tooltip type from its SuperTooltip library. The file also adds a NumericUpDown input, a
' check box, open and save file dialogs, and buttons.
Imports C1.win.C1FlexGrid
Imports LMD_Handling.C_LMD_Handling

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_Cal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses in any part of this partial class subscribe to
    ''' these controls. Assigning a new instance to one of these fields moves those handlers from
    ''' the old instance to the new one.
    ''' </summary>
    Friend WithEvents TB_Description As System.Windows.Forms.TextBox
    Friend WithEvents B_save_temp As System.Windows.Forms.Button
    Friend WithEvents B_load_temp As System.Windows.Forms.Button
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' These series use two-digit numbers with a leading zero (01 to 12). The gauge fields below
    ''' use plain numbers (1 to 12), so any code that builds control names as strings must match
    ''' each series' own format.
    ''' </summary>
    Friend WithEvents L_MPL12 As System.Windows.Forms.Label
    Friend WithEvents L_MPL11 As System.Windows.Forms.Label
    Friend WithEvents L_MPL10 As System.Windows.Forms.Label
    Friend WithEvents L_MPL09 As System.Windows.Forms.Label
    Friend WithEvents L_MPL08 As System.Windows.Forms.Label
    Friend WithEvents L_MPL07 As System.Windows.Forms.Label
    Friend WithEvents L_MPL06 As System.Windows.Forms.Label
    Friend WithEvents L_MPL05 As System.Windows.Forms.Label
    Friend WithEvents L_MPL04 As System.Windows.Forms.Label
    Friend WithEvents L_MPL03 As System.Windows.Forms.Label
    Friend WithEvents L_MPL02 As System.Windows.Forms.Label
    Friend WithEvents L_MPL01 As System.Windows.Forms.Label
    ''' <summary>
    ''' Child controls placed in a group box belong to its Controls collection, not to the form's,
    ''' so a lookup by name through the form's Controls must search recursively to reach them.
    ''' </summary>
    Friend WithEvents GB_Volume As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Pressure As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents L_LP01 As System.Windows.Forms.Label
    Friend WithEvents L_LP02 As System.Windows.Forms.Label
    Friend WithEvents L_LP03 As System.Windows.Forms.Label
    Friend WithEvents L_LP04 As System.Windows.Forms.Label
    Friend WithEvents L_LP05 As System.Windows.Forms.Label
    Friend WithEvents L_LP06 As System.Windows.Forms.Label
    Friend WithEvents L_LP07 As System.Windows.Forms.Label
    Friend WithEvents L_LP08 As System.Windows.Forms.Label
    Friend WithEvents L_LP09 As System.Windows.Forms.Label
    Friend WithEvents L_LP10 As System.Windows.Forms.Label
    Friend WithEvents L_LP11 As System.Windows.Forms.Label
    Friend WithEvents L_LP12 As System.Windows.Forms.Label
    Friend WithEvents B_ShowOldCalibs As System.Windows.Forms.Button
    ''' <summary>
    ''' The declaration order here does not set tab order or layout. Both come from property
    ''' assignments in the form's layout code.
    ''' </summary>
    Friend WithEvents L_01_Head As System.Windows.Forms.Label
    Friend WithEvents L_02_Head As System.Windows.Forms.Label
    Friend WithEvents L_03_Head As System.Windows.Forms.Label
    Friend WithEvents L_12_Head As System.Windows.Forms.Label
    Friend WithEvents L_04_Head As System.Windows.Forms.Label
    Friend WithEvents L_11_Head As System.Windows.Forms.Label
    Friend WithEvents L_05_Head As System.Windows.Forms.Label
    Friend WithEvents L_10_Head As System.Windows.Forms.Label
    Friend WithEvents L_06_Head As System.Windows.Forms.Label
    Friend WithEvents L_09_Head As System.Windows.Forms.Label
    Friend WithEvents L_07_Head As System.Windows.Forms.Label
    Friend WithEvents L_08_Head As System.Windows.Forms.Label
    Friend WithEvents CB_cpfvc As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each C1Gauge is a container control, and the linear gauge declared beside it is drawn inside
    ''' it through the container's gauge collection.
    ''' </summary>
    Friend WithEvents C1Gauge12 As C1.Win.C1Gauge.C1Gauge
    Friend WithEvents C1LinearGauge12 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents C1Gauge11 As C1.Win.C1Gauge.C1Gauge
    Friend WithEvents C1LinearGauge11 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents C1Gauge10 As C1.Win.C1Gauge.C1Gauge
    Friend WithEvents C1LinearGauge10 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents C1Gauge9 As C1.Win.C1Gauge.C1Gauge
    Friend WithEvents C1LinearGauge9 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents C1Gauge8 As C1.Win.C1Gauge.C1Gauge
    Friend WithEvents C1LinearGauge8 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents C1Gauge7 As C1.Win.C1Gauge.C1Gauge
    Friend WithEvents C1LinearGauge7 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents C1Gauge6 As C1.Win.C1Gauge.C1Gauge
    Friend WithEvents C1LinearGauge6 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents C1Gauge5 As C1.Win.C1Gauge.C1Gauge
    Friend WithEvents C1LinearGauge5 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents C1Gauge4 As C1.Win.C1Gauge.C1Gauge
    Friend WithEvents C1LinearGauge4 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents C1Gauge3 As C1.Win.C1Gauge.C1Gauge
    Friend WithEvents C1LinearGauge3 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents C1Gauge2 As C1.Win.C1Gauge.C1Gauge
    ''' <summary>
    ''' Gauges 2 and 1 have their linear gauges declared further down. The pairing comes from how
    ''' the layout code nests them, not from where the fields sit in this file.
    ''' </summary>
    Friend WithEvents C1Gauge1 As C1.Win.C1Gauge.C1Gauge
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NumericUpDown's Value is a Decimal and is kept within its Minimum and Maximum. Reading it
    ''' as Double or Integer needs an explicit conversion.
    ''' </summary>
    Friend WithEvents NUD_CalPressure As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents L_MPM12 As System.Windows.Forms.Label
    Friend WithEvents L_MPM11 As System.Windows.Forms.Label
    Friend WithEvents L_MPM10 As System.Windows.Forms.Label
    Friend WithEvents L_MPM09 As System.Windows.Forms.Label
    Friend WithEvents L_MPM08 As System.Windows.Forms.Label
    Friend WithEvents L_MPM07 As System.Windows.Forms.Label
    Friend WithEvents L_MPM06 As System.Windows.Forms.Label
    Friend WithEvents L_MPM05 As System.Windows.Forms.Label
    Friend WithEvents L_MPM04 As System.Windows.Forms.Label
    Friend WithEvents L_MPM03 As System.Windows.Forms.Label
    Friend WithEvents L_MPM02 As System.Windows.Forms.Label
    Friend WithEvents L_MPM01 As System.Windows.Forms.Label
    Friend WithEvents C1LinearGauge2 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents C1LinearGauge1 As C1.Win.C1Gauge.C1LinearGauge
    Friend WithEvents L_NoHead As System.Windows.Forms.Label
    Friend WithEvents L_Legend As Label

    ''' <summary>
    ''' Dim in a class body declares Private fields, which are shared by every part of this partial
    ''' class. They are not placed in components, so disposing the form does not close or release
    ''' them.
    ''' </summary>
    Dim CalFile As IO.FileInfo
    Dim CalWriter As IO.StreamWriter
    ''' <summary>
    ''' Because this field is typed As Object, member calls on it are late bound. A missing member
    ''' therefore shows up only as a run-time exception, not as a compile error.
    ''' </summary>
    Dim oD As Object

End Class
