<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_AD_Check
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.L_LCH01 = New System.Windows.Forms.Label()
        Me.L_LCH02 = New System.Windows.Forms.Label()
        Me.L_LCH03 = New System.Windows.Forms.Label()
        Me.L_LCH04 = New System.Windows.Forms.Label()
        Me.L_CH05 = New System.Windows.Forms.Label()
        Me.L_LCH06 = New System.Windows.Forms.Label()
        Me.L_LCH07 = New System.Windows.Forms.Label()
        Me.L_LCH08 = New System.Windows.Forms.Label()
        Me.L_LCH16 = New System.Windows.Forms.Label()
        Me.L_LCH15 = New System.Windows.Forms.Label()
        Me.L_LCH14 = New System.Windows.Forms.Label()
        Me.L_LCH13 = New System.Windows.Forms.Label()
        Me.L_LCH12 = New System.Windows.Forms.Label()
        Me.L_LCH11 = New System.Windows.Forms.Label()
        Me.L_LCH10 = New System.Windows.Forms.Label()
        Me.L_LCH09 = New System.Windows.Forms.Label()
        Me.L_VAL16 = New System.Windows.Forms.Label()
        Me.L_VAL15 = New System.Windows.Forms.Label()
        Me.L_VAL14 = New System.Windows.Forms.Label()
        Me.L_VAL13 = New System.Windows.Forms.Label()
        Me.L_VAL12 = New System.Windows.Forms.Label()
        Me.L_VAL11 = New System.Windows.Forms.Label()
        Me.L_VAL10 = New System.Windows.Forms.Label()
        Me.L_VAL09 = New System.Windows.Forms.Label()
        Me.L_VAL08 = New System.Windows.Forms.Label()
        Me.L_VAL07 = New System.Windows.Forms.Label()
        Me.L_VAL06 = New System.Windows.Forms.Label()
        Me.L_VAL05 = New System.Windows.Forms.Label()
        Me.L_VAL04 = New System.Windows.Forms.Label()
        Me.L_VAL03 = New System.Windows.Forms.Label()
        Me.L_VAL02 = New System.Windows.Forms.Label()
        Me.L_VAL01 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.L_Status16 = New System.Windows.Forms.Label()
        Me.L_Status15 = New System.Windows.Forms.Label()
        Me.L_Status14 = New System.Windows.Forms.Label()
        Me.L_Status13 = New System.Windows.Forms.Label()
        Me.L_Status12 = New System.Windows.Forms.Label()
        Me.L_Status11 = New System.Windows.Forms.Label()
        Me.L_Status10 = New System.Windows.Forms.Label()
        Me.L_Status09 = New System.Windows.Forms.Label()
        Me.L_Status08 = New System.Windows.Forms.Label()
        Me.L_Status07 = New System.Windows.Forms.Label()
        Me.L_Status06 = New System.Windows.Forms.Label()
        Me.L_Status05 = New System.Windows.Forms.Label()
        Me.L_Status04 = New System.Windows.Forms.Label()
        Me.L_Status03 = New System.Windows.Forms.Label()
        Me.L_Status02 = New System.Windows.Forms.Label()
        Me.L_Status01 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.L_L_Handle_Error = New System.Windows.Forms.Label()
        Me.L_HandleError = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.L_Readings = New System.Windows.Forms.Label()
        Me.L_ReadErrors = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.L_LoopsWithoutHandle = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'L_LCH01
        '
        Me.L_LCH01.Location = New System.Drawing.Point(12, 25)
        Me.L_LCH01.Name = "L_LCH01"
        Me.L_LCH01.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH01.TabIndex = 0
        Me.L_LCH01.Text = "Channel  1:"
        Me.L_LCH01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH02
        '
        Me.L_LCH02.Location = New System.Drawing.Point(12, 45)
        Me.L_LCH02.Name = "L_LCH02"
        Me.L_LCH02.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH02.TabIndex = 1
        Me.L_LCH02.Text = "Channel  2:"
        Me.L_LCH02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH03
        '
        Me.L_LCH03.Location = New System.Drawing.Point(12, 65)
        Me.L_LCH03.Name = "L_LCH03"
        Me.L_LCH03.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH03.TabIndex = 2
        Me.L_LCH03.Text = "Channel  3:"
        Me.L_LCH03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH04
        '
        Me.L_LCH04.Location = New System.Drawing.Point(12, 95)
        Me.L_LCH04.Name = "L_LCH04"
        Me.L_LCH04.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH04.TabIndex = 3
        Me.L_LCH04.Text = "Channel  4:"
        Me.L_LCH04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_CH05
        '
        Me.L_CH05.Location = New System.Drawing.Point(12, 115)
        Me.L_CH05.Name = "L_CH05"
        Me.L_CH05.Size = New System.Drawing.Size(64, 20)
        Me.L_CH05.TabIndex = 4
        Me.L_CH05.Text = "Channel  5:"
        Me.L_CH05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH06
        '
        Me.L_LCH06.Location = New System.Drawing.Point(12, 135)
        Me.L_LCH06.Name = "L_LCH06"
        Me.L_LCH06.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH06.TabIndex = 5
        Me.L_LCH06.Text = "Channel  6:"
        Me.L_LCH06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH07
        '
        Me.L_LCH07.Location = New System.Drawing.Point(12, 165)
        Me.L_LCH07.Name = "L_LCH07"
        Me.L_LCH07.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH07.TabIndex = 6
        Me.L_LCH07.Text = "Channel  7:"
        Me.L_LCH07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH08
        '
        Me.L_LCH08.Location = New System.Drawing.Point(12, 185)
        Me.L_LCH08.Name = "L_LCH08"
        Me.L_LCH08.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH08.TabIndex = 7
        Me.L_LCH08.Text = "Channel  8:"
        Me.L_LCH08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH16
        '
        Me.L_LCH16.Location = New System.Drawing.Point(12, 375)
        Me.L_LCH16.Name = "L_LCH16"
        Me.L_LCH16.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH16.TabIndex = 15
        Me.L_LCH16.Text = "Channel 16:"
        Me.L_LCH16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH15
        '
        Me.L_LCH15.Location = New System.Drawing.Point(12, 355)
        Me.L_LCH15.Name = "L_LCH15"
        Me.L_LCH15.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH15.TabIndex = 14
        Me.L_LCH15.Text = "Channel 15:"
        Me.L_LCH15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH14
        '
        Me.L_LCH14.Location = New System.Drawing.Point(12, 335)
        Me.L_LCH14.Name = "L_LCH14"
        Me.L_LCH14.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH14.TabIndex = 13
        Me.L_LCH14.Text = "Channel 14:"
        Me.L_LCH14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH13
        '
        Me.L_LCH13.Location = New System.Drawing.Point(12, 305)
        Me.L_LCH13.Name = "L_LCH13"
        Me.L_LCH13.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH13.TabIndex = 12
        Me.L_LCH13.Text = "Channel 13:"
        Me.L_LCH13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH12
        '
        Me.L_LCH12.Location = New System.Drawing.Point(12, 285)
        Me.L_LCH12.Name = "L_LCH12"
        Me.L_LCH12.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH12.TabIndex = 11
        Me.L_LCH12.Text = "Channel 12:"
        Me.L_LCH12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH11
        '
        Me.L_LCH11.Location = New System.Drawing.Point(12, 265)
        Me.L_LCH11.Name = "L_LCH11"
        Me.L_LCH11.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH11.TabIndex = 10
        Me.L_LCH11.Text = "Channel 11:"
        Me.L_LCH11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH10
        '
        Me.L_LCH10.BackColor = System.Drawing.SystemColors.Control
        Me.L_LCH10.Location = New System.Drawing.Point(12, 235)
        Me.L_LCH10.Name = "L_LCH10"
        Me.L_LCH10.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH10.TabIndex = 9
        Me.L_LCH10.Text = "Channel 10:"
        Me.L_LCH10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LCH09
        '
        Me.L_LCH09.Location = New System.Drawing.Point(12, 205)
        Me.L_LCH09.Name = "L_LCH09"
        Me.L_LCH09.Size = New System.Drawing.Size(64, 20)
        Me.L_LCH09.TabIndex = 8
        Me.L_LCH09.Text = "Channel  9:"
        Me.L_LCH09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_VAL16
        '
        Me.L_VAL16.Location = New System.Drawing.Point(82, 375)
        Me.L_VAL16.Name = "L_VAL16"
        Me.L_VAL16.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL16.TabIndex = 31
        Me.L_VAL16.Text = "-----.-"
        Me.L_VAL16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL15
        '
        Me.L_VAL15.Location = New System.Drawing.Point(82, 355)
        Me.L_VAL15.Name = "L_VAL15"
        Me.L_VAL15.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL15.TabIndex = 30
        Me.L_VAL15.Text = "-----.-"
        Me.L_VAL15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL14
        '
        Me.L_VAL14.Location = New System.Drawing.Point(82, 335)
        Me.L_VAL14.Name = "L_VAL14"
        Me.L_VAL14.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL14.TabIndex = 29
        Me.L_VAL14.Text = "-----.-"
        Me.L_VAL14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL13
        '
        Me.L_VAL13.Location = New System.Drawing.Point(82, 305)
        Me.L_VAL13.Name = "L_VAL13"
        Me.L_VAL13.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL13.TabIndex = 28
        Me.L_VAL13.Text = "-----.-"
        Me.L_VAL13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL12
        '
        Me.L_VAL12.Location = New System.Drawing.Point(82, 285)
        Me.L_VAL12.Name = "L_VAL12"
        Me.L_VAL12.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL12.TabIndex = 27
        Me.L_VAL12.Text = "-----.-"
        Me.L_VAL12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL11
        '
        Me.L_VAL11.Location = New System.Drawing.Point(82, 265)
        Me.L_VAL11.Name = "L_VAL11"
        Me.L_VAL11.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL11.TabIndex = 26
        Me.L_VAL11.Text = "-----.-"
        Me.L_VAL11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL10
        '
        Me.L_VAL10.BackColor = System.Drawing.SystemColors.Control
        Me.L_VAL10.Location = New System.Drawing.Point(82, 235)
        Me.L_VAL10.Name = "L_VAL10"
        Me.L_VAL10.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL10.TabIndex = 25
        Me.L_VAL10.Text = "-----.-"
        Me.L_VAL10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL09
        '
        Me.L_VAL09.Location = New System.Drawing.Point(82, 205)
        Me.L_VAL09.Name = "L_VAL09"
        Me.L_VAL09.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL09.TabIndex = 24
        Me.L_VAL09.Text = "-----.-"
        Me.L_VAL09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL08
        '
        Me.L_VAL08.Location = New System.Drawing.Point(82, 185)
        Me.L_VAL08.Name = "L_VAL08"
        Me.L_VAL08.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL08.TabIndex = 23
        Me.L_VAL08.Text = "-----.-"
        Me.L_VAL08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL07
        '
        Me.L_VAL07.Location = New System.Drawing.Point(82, 165)
        Me.L_VAL07.Name = "L_VAL07"
        Me.L_VAL07.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL07.TabIndex = 22
        Me.L_VAL07.Text = "-----.-"
        Me.L_VAL07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL06
        '
        Me.L_VAL06.Location = New System.Drawing.Point(82, 135)
        Me.L_VAL06.Name = "L_VAL06"
        Me.L_VAL06.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL06.TabIndex = 21
        Me.L_VAL06.Text = "-----.-"
        Me.L_VAL06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL05
        '
        Me.L_VAL05.Location = New System.Drawing.Point(82, 115)
        Me.L_VAL05.Name = "L_VAL05"
        Me.L_VAL05.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL05.TabIndex = 20
        Me.L_VAL05.Text = "-----.-"
        Me.L_VAL05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL04
        '
        Me.L_VAL04.Location = New System.Drawing.Point(82, 95)
        Me.L_VAL04.Name = "L_VAL04"
        Me.L_VAL04.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL04.TabIndex = 19
        Me.L_VAL04.Text = "-----.-"
        Me.L_VAL04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL03
        '
        Me.L_VAL03.Location = New System.Drawing.Point(82, 65)
        Me.L_VAL03.Name = "L_VAL03"
        Me.L_VAL03.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL03.TabIndex = 18
        Me.L_VAL03.Text = "-----.-"
        Me.L_VAL03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL02
        '
        Me.L_VAL02.Location = New System.Drawing.Point(82, 45)
        Me.L_VAL02.Name = "L_VAL02"
        Me.L_VAL02.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL02.TabIndex = 17
        Me.L_VAL02.Text = "-----.-"
        Me.L_VAL02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_VAL01
        '
        Me.L_VAL01.Location = New System.Drawing.Point(82, 25)
        Me.L_VAL01.Name = "L_VAL01"
        Me.L_VAL01.Size = New System.Drawing.Size(50, 20)
        Me.L_VAL01.TabIndex = 16
        Me.L_VAL01.Text = "-----.-"
        Me.L_VAL01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(82, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 20)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "[mVolt]"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Status16
        '
        Me.L_Status16.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.L_Status16.Location = New System.Drawing.Point(138, 375)
        Me.L_Status16.Name = "L_Status16"
        Me.L_Status16.Size = New System.Drawing.Size(140, 20)
        Me.L_Status16.TabIndex = 48
        Me.L_Status16.Text = "Head 2   Volume Sensor"
        Me.L_Status16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status15
        '
        Me.L_Status15.BackColor = System.Drawing.SystemColors.ControlDark
        Me.L_Status15.Location = New System.Drawing.Point(138, 355)
        Me.L_Status15.Name = "L_Status15"
        Me.L_Status15.Size = New System.Drawing.Size(140, 20)
        Me.L_Status15.TabIndex = 47
        Me.L_Status15.Text = "Head 2   Buttons"
        Me.L_Status15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status14
        '
        Me.L_Status14.Location = New System.Drawing.Point(138, 335)
        Me.L_Status14.Name = "L_Status14"
        Me.L_Status14.Size = New System.Drawing.Size(140, 20)
        Me.L_Status14.TabIndex = 46
        Me.L_Status14.Text = "Head 2   Pressure Sensor"
        Me.L_Status14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status13
        '
        Me.L_Status13.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.L_Status13.Location = New System.Drawing.Point(138, 305)
        Me.L_Status13.Name = "L_Status13"
        Me.L_Status13.Size = New System.Drawing.Size(140, 20)
        Me.L_Status13.TabIndex = 45
        Me.L_Status13.Text = "Head 1   Volume Sensor"
        Me.L_Status13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status12
        '
        Me.L_Status12.BackColor = System.Drawing.SystemColors.ControlDark
        Me.L_Status12.Location = New System.Drawing.Point(138, 285)
        Me.L_Status12.Name = "L_Status12"
        Me.L_Status12.Size = New System.Drawing.Size(140, 20)
        Me.L_Status12.TabIndex = 44
        Me.L_Status12.Text = "Head 1   Buttons"
        Me.L_Status12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status11
        '
        Me.L_Status11.Location = New System.Drawing.Point(138, 265)
        Me.L_Status11.Name = "L_Status11"
        Me.L_Status11.Size = New System.Drawing.Size(140, 20)
        Me.L_Status11.TabIndex = 43
        Me.L_Status11.Text = "Head 1   Pressure Sensor"
        Me.L_Status11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status10
        '
        Me.L_Status10.BackColor = System.Drawing.SystemColors.Control
        Me.L_Status10.Location = New System.Drawing.Point(138, 235)
        Me.L_Status10.Name = "L_Status10"
        Me.L_Status10.Size = New System.Drawing.Size(140, 20)
        Me.L_Status10.TabIndex = 42
        Me.L_Status10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status09
        '
        Me.L_Status09.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.L_Status09.Location = New System.Drawing.Point(138, 205)
        Me.L_Status09.Name = "L_Status09"
        Me.L_Status09.Size = New System.Drawing.Size(140, 20)
        Me.L_Status09.TabIndex = 41
        Me.L_Status09.Text = "Head 5   Volume Sensor"
        Me.L_Status09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status08
        '
        Me.L_Status08.BackColor = System.Drawing.SystemColors.ControlDark
        Me.L_Status08.Location = New System.Drawing.Point(138, 185)
        Me.L_Status08.Name = "L_Status08"
        Me.L_Status08.Size = New System.Drawing.Size(140, 20)
        Me.L_Status08.TabIndex = 40
        Me.L_Status08.Text = "Head 5   Buttons"
        Me.L_Status08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status07
        '
        Me.L_Status07.Location = New System.Drawing.Point(138, 165)
        Me.L_Status07.Name = "L_Status07"
        Me.L_Status07.Size = New System.Drawing.Size(140, 20)
        Me.L_Status07.TabIndex = 39
        Me.L_Status07.Text = "Head 5   Pressure Sensor"
        Me.L_Status07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status06
        '
        Me.L_Status06.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.L_Status06.Location = New System.Drawing.Point(138, 135)
        Me.L_Status06.Name = "L_Status06"
        Me.L_Status06.Size = New System.Drawing.Size(140, 20)
        Me.L_Status06.TabIndex = 38
        Me.L_Status06.Text = "Head 4   Volume Sensor"
        Me.L_Status06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status05
        '
        Me.L_Status05.BackColor = System.Drawing.SystemColors.ControlDark
        Me.L_Status05.Location = New System.Drawing.Point(138, 115)
        Me.L_Status05.Name = "L_Status05"
        Me.L_Status05.Size = New System.Drawing.Size(140, 20)
        Me.L_Status05.TabIndex = 37
        Me.L_Status05.Text = "Head 4   Buttons"
        Me.L_Status05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status04
        '
        Me.L_Status04.Location = New System.Drawing.Point(138, 95)
        Me.L_Status04.Name = "L_Status04"
        Me.L_Status04.Size = New System.Drawing.Size(140, 20)
        Me.L_Status04.TabIndex = 36
        Me.L_Status04.Text = "Head 4   Pressure Sensor"
        Me.L_Status04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status03
        '
        Me.L_Status03.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.L_Status03.Location = New System.Drawing.Point(138, 65)
        Me.L_Status03.Name = "L_Status03"
        Me.L_Status03.Size = New System.Drawing.Size(140, 20)
        Me.L_Status03.TabIndex = 35
        Me.L_Status03.Text = "Head 3   Volume Sensor"
        Me.L_Status03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status02
        '
        Me.L_Status02.BackColor = System.Drawing.SystemColors.ControlDark
        Me.L_Status02.Location = New System.Drawing.Point(138, 45)
        Me.L_Status02.Name = "L_Status02"
        Me.L_Status02.Size = New System.Drawing.Size(140, 20)
        Me.L_Status02.TabIndex = 34
        Me.L_Status02.Text = "Head 3   Buttons"
        Me.L_Status02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Status01
        '
        Me.L_Status01.Location = New System.Drawing.Point(138, 25)
        Me.L_Status01.Name = "L_Status01"
        Me.L_Status01.Size = New System.Drawing.Size(140, 20)
        Me.L_Status01.TabIndex = 33
        Me.L_Status01.Text = "Head 3   Pressure Sensor"
        Me.L_Status01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(13, 471)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 23)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'L_L_Handle_Error
        '
        Me.L_L_Handle_Error.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_L_Handle_Error.Location = New System.Drawing.Point(138, 470)
        Me.L_L_Handle_Error.Name = "L_L_Handle_Error"
        Me.L_L_Handle_Error.Size = New System.Drawing.Size(140, 20)
        Me.L_L_Handle_Error.TabIndex = 54
        Me.L_L_Handle_Error.Text = "Handle or Error no."
        Me.L_L_Handle_Error.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_HandleError
        '
        Me.L_HandleError.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_HandleError.Location = New System.Drawing.Point(82, 470)
        Me.L_HandleError.Name = "L_HandleError"
        Me.L_HandleError.Size = New System.Drawing.Size(50, 20)
        Me.L_HandleError.TabIndex = 53
        Me.L_HandleError.Text = "--"
        Me.L_HandleError.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(138, 430)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 20)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Read Errors"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.Location = New System.Drawing.Point(138, 410)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 20)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Readings"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_Readings
        '
        Me.L_Readings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_Readings.Location = New System.Drawing.Point(62, 410)
        Me.L_Readings.Name = "L_Readings"
        Me.L_Readings.Size = New System.Drawing.Size(70, 20)
        Me.L_Readings.TabIndex = 57
        Me.L_Readings.Text = "----------"
        Me.L_Readings.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ReadErrors
        '
        Me.L_ReadErrors.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_ReadErrors.Location = New System.Drawing.Point(62, 430)
        Me.L_ReadErrors.Name = "L_ReadErrors"
        Me.L_ReadErrors.Size = New System.Drawing.Size(70, 20)
        Me.L_ReadErrors.TabIndex = 59
        Me.L_ReadErrors.Text = "----------"
        Me.L_ReadErrors.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.Location = New System.Drawing.Point(138, 450)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 20)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "Loops without Handle"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'L_LoopsWithoutHandle
        '
        Me.L_LoopsWithoutHandle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.L_LoopsWithoutHandle.Location = New System.Drawing.Point(62, 450)
        Me.L_LoopsWithoutHandle.Name = "L_LoopsWithoutHandle"
        Me.L_LoopsWithoutHandle.Size = New System.Drawing.Size(70, 20)
        Me.L_LoopsWithoutHandle.TabIndex = 60
        Me.L_LoopsWithoutHandle.Text = "----------"
        Me.L_LoopsWithoutHandle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'F_AD_Check
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(303, 506)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.L_LoopsWithoutHandle)
        Me.Controls.Add(Me.L_ReadErrors)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.L_Readings)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.L_L_Handle_Error)
        Me.Controls.Add(Me.L_HandleError)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.L_Status16)
        Me.Controls.Add(Me.L_Status15)
        Me.Controls.Add(Me.L_Status14)
        Me.Controls.Add(Me.L_Status13)
        Me.Controls.Add(Me.L_Status12)
        Me.Controls.Add(Me.L_Status11)
        Me.Controls.Add(Me.L_Status10)
        Me.Controls.Add(Me.L_Status09)
        Me.Controls.Add(Me.L_Status08)
        Me.Controls.Add(Me.L_Status07)
        Me.Controls.Add(Me.L_Status06)
        Me.Controls.Add(Me.L_Status05)
        Me.Controls.Add(Me.L_Status04)
        Me.Controls.Add(Me.L_Status03)
        Me.Controls.Add(Me.L_Status02)
        Me.Controls.Add(Me.L_Status01)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.L_VAL16)
        Me.Controls.Add(Me.L_VAL15)
        Me.Controls.Add(Me.L_VAL14)
        Me.Controls.Add(Me.L_VAL13)
        Me.Controls.Add(Me.L_VAL12)
        Me.Controls.Add(Me.L_VAL11)
        Me.Controls.Add(Me.L_VAL10)
        Me.Controls.Add(Me.L_VAL09)
        Me.Controls.Add(Me.L_VAL08)
        Me.Controls.Add(Me.L_VAL07)
        Me.Controls.Add(Me.L_VAL06)
        Me.Controls.Add(Me.L_VAL05)
        Me.Controls.Add(Me.L_VAL04)
        Me.Controls.Add(Me.L_VAL03)
        Me.Controls.Add(Me.L_VAL02)
        Me.Controls.Add(Me.L_VAL01)
        Me.Controls.Add(Me.L_LCH16)
        Me.Controls.Add(Me.L_LCH15)
        Me.Controls.Add(Me.L_LCH14)
        Me.Controls.Add(Me.L_LCH13)
        Me.Controls.Add(Me.L_LCH12)
        Me.Controls.Add(Me.L_LCH11)
        Me.Controls.Add(Me.L_LCH10)
        Me.Controls.Add(Me.L_LCH09)
        Me.Controls.Add(Me.L_LCH08)
        Me.Controls.Add(Me.L_LCH07)
        Me.Controls.Add(Me.L_LCH06)
        Me.Controls.Add(Me.L_CH05)
        Me.Controls.Add(Me.L_LCH04)
        Me.Controls.Add(Me.L_LCH03)
        Me.Controls.Add(Me.L_LCH02)
        Me.Controls.Add(Me.L_LCH01)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "F_AD_Check"
        Me.Text = "AD-Board for BT2 Check Burst"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents L_LCH01 As System.Windows.Forms.Label
    Friend WithEvents L_LCH02 As System.Windows.Forms.Label
    Friend WithEvents L_LCH03 As System.Windows.Forms.Label
    Friend WithEvents L_LCH04 As System.Windows.Forms.Label
    Friend WithEvents L_CH05 As System.Windows.Forms.Label
    Friend WithEvents L_LCH06 As System.Windows.Forms.Label
    Friend WithEvents L_LCH07 As System.Windows.Forms.Label
    Friend WithEvents L_LCH08 As System.Windows.Forms.Label
    Friend WithEvents L_LCH16 As System.Windows.Forms.Label
    Friend WithEvents L_LCH15 As System.Windows.Forms.Label
    Friend WithEvents L_LCH14 As System.Windows.Forms.Label
    Friend WithEvents L_LCH13 As System.Windows.Forms.Label
    Friend WithEvents L_LCH12 As System.Windows.Forms.Label
    Friend WithEvents L_LCH11 As System.Windows.Forms.Label
    Friend WithEvents L_LCH10 As System.Windows.Forms.Label
    Friend WithEvents L_LCH09 As System.Windows.Forms.Label
    Friend WithEvents L_VAL16 As System.Windows.Forms.Label
    Friend WithEvents L_VAL15 As System.Windows.Forms.Label
    Friend WithEvents L_VAL14 As System.Windows.Forms.Label
    Friend WithEvents L_VAL13 As System.Windows.Forms.Label
    Friend WithEvents L_VAL12 As System.Windows.Forms.Label
    Friend WithEvents L_VAL11 As System.Windows.Forms.Label
    Friend WithEvents L_VAL10 As System.Windows.Forms.Label
    Friend WithEvents L_VAL09 As System.Windows.Forms.Label
    Friend WithEvents L_VAL08 As System.Windows.Forms.Label
    Friend WithEvents L_VAL07 As System.Windows.Forms.Label
    Friend WithEvents L_VAL06 As System.Windows.Forms.Label
    Friend WithEvents L_VAL05 As System.Windows.Forms.Label
    Friend WithEvents L_VAL04 As System.Windows.Forms.Label
    Friend WithEvents L_VAL03 As System.Windows.Forms.Label
    Friend WithEvents L_VAL02 As System.Windows.Forms.Label
    Friend WithEvents L_VAL01 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents L_Status16 As System.Windows.Forms.Label
    Friend WithEvents L_Status15 As System.Windows.Forms.Label
    Friend WithEvents L_Status14 As System.Windows.Forms.Label
    Friend WithEvents L_Status13 As System.Windows.Forms.Label
    Friend WithEvents L_Status12 As System.Windows.Forms.Label
    Friend WithEvents L_Status11 As System.Windows.Forms.Label
    Friend WithEvents L_Status10 As System.Windows.Forms.Label
    Friend WithEvents L_Status09 As System.Windows.Forms.Label
    Friend WithEvents L_Status08 As System.Windows.Forms.Label
    Friend WithEvents L_Status07 As System.Windows.Forms.Label
    Friend WithEvents L_Status06 As System.Windows.Forms.Label
    Friend WithEvents L_Status05 As System.Windows.Forms.Label
    Friend WithEvents L_Status04 As System.Windows.Forms.Label
    Friend WithEvents L_Status03 As System.Windows.Forms.Label
    Friend WithEvents L_Status02 As System.Windows.Forms.Label
    Friend WithEvents L_Status01 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents L_L_Handle_Error As System.Windows.Forms.Label
    Friend WithEvents L_HandleError As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents L_Readings As System.Windows.Forms.Label
    Friend WithEvents L_ReadErrors As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents L_LoopsWithoutHandle As System.Windows.Forms.Label
End Class
