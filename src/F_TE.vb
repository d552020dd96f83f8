' Declares the partial form's component container, its event-bound controls, two Graphics fields
' and two public grid cell styles; these are declarations only, so each field stays Nothing until
' other code in the class assigns it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_TE
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    '------------------ Segmente parameter ----------------------

    Friend WithEvents CB_SM As System.Windows.Forms.ComboBox
    Friend WithEvents L_refresh As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class bind to this control's events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents CB_Mark12 As System.Windows.Forms.CheckBox
    Friend WithEvents L_ER12 As System.Windows.Forms.Label
    Friend WithEvents L_ER11 As System.Windows.Forms.Label
    Friend WithEvents L_ER10 As System.Windows.Forms.Label
    Friend WithEvents L_ER9 As System.Windows.Forms.Label
    Friend WithEvents L_ER8 As System.Windows.Forms.Label
    Friend WithEvents L_ER7 As System.Windows.Forms.Label
    Friend WithEvents L_ER6 As System.Windows.Forms.Label
    Friend WithEvents L_ER5 As System.Windows.Forms.Label
    Friend WithEvents L_ER4 As System.Windows.Forms.Label
    Friend WithEvents L_ER3 As System.Windows.Forms.Label
    Friend WithEvents L_ER2 As System.Windows.Forms.Label
    Friend WithEvents L_ER1 As System.Windows.Forms.Label
    Friend WithEvents C1BarCode1 As C1.Win.BarCode.C1BarCode
    Friend WithEvents L_QR As System.Windows.Forms.Label
    Friend WithEvents L_Status As Label

    ''' <summary>
    ''' Graphics wraps drawing resources, so each instance stored here is disposable.
    ''' </summary>
    Private HP As System.Drawing.Graphics
    Private HV As System.Drawing.Graphics


    ''' <summary>
    ''' Public rather than Friend, so these cell styles can be reached from outside the assembly
    ''' too.
    ''' </summary>
    Public CSpass As C1.Win.C1FlexGrid.CellStyle
    Public CSfail As C1.Win.C1FlexGrid.CellStyle

End Class
