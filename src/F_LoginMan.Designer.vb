<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_LoginMan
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
        Me.L_UN = New System.Windows.Forms.Label()
        Me.TB_UN00 = New System.Windows.Forms.TextBox()
        Me.TB_UN01 = New System.Windows.Forms.TextBox()
        Me.TB_UN02 = New System.Windows.Forms.TextBox()
        Me.TB_UN03 = New System.Windows.Forms.TextBox()
        Me.TB_UN04 = New System.Windows.Forms.TextBox()
        Me.TB_UN05 = New System.Windows.Forms.TextBox()
        Me.TB_UN06 = New System.Windows.Forms.TextBox()
        Me.TB_UN07 = New System.Windows.Forms.TextBox()
        Me.TB_UN08 = New System.Windows.Forms.TextBox()
        Me.TB_UN09 = New System.Windows.Forms.TextBox()
        Me.L_PW = New System.Windows.Forms.Label()
        Me.TB_PW00 = New System.Windows.Forms.TextBox()
        Me.TB_PW01 = New System.Windows.Forms.TextBox()
        Me.TB_PW02 = New System.Windows.Forms.TextBox()
        Me.TB_PW03 = New System.Windows.Forms.TextBox()
        Me.TB_PW04 = New System.Windows.Forms.TextBox()
        Me.TB_PW05 = New System.Windows.Forms.TextBox()
        Me.TB_PW06 = New System.Windows.Forms.TextBox()
        Me.TB_PW07 = New System.Windows.Forms.TextBox()
        Me.TB_PW08 = New System.Windows.Forms.TextBox()
        Me.TB_PW09 = New System.Windows.Forms.TextBox()
        Me.L_LE = New System.Windows.Forms.Label()
        Me.TB_LE00 = New System.Windows.Forms.TextBox()
        Me.TB_LE01 = New System.Windows.Forms.TextBox()
        Me.TB_LE02 = New System.Windows.Forms.TextBox()
        Me.TB_LE03 = New System.Windows.Forms.TextBox()
        Me.TB_LE04 = New System.Windows.Forms.TextBox()
        Me.TB_LE05 = New System.Windows.Forms.TextBox()
        Me.TB_LE06 = New System.Windows.Forms.TextBox()
        Me.TB_LE07 = New System.Windows.Forms.TextBox()
        Me.TB_LE08 = New System.Windows.Forms.TextBox()
        Me.TB_LE09 = New System.Windows.Forms.TextBox()
        Me.B_cancel = New System.Windows.Forms.Button()
        Me.B_save = New System.Windows.Forms.Button()
        Me.L_LI = New System.Windows.Forms.Label()
        Me.TB_LevelInfo = New System.Windows.Forms.TextBox()
        Me.CB_aktiv = New System.Windows.Forms.CheckBox()
        Me.CB_hide = New System.Windows.Forms.CheckBox()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.TB_UN10 = New System.Windows.Forms.TextBox()
        Me.TB_UN11 = New System.Windows.Forms.TextBox()
        Me.TB_UN12 = New System.Windows.Forms.TextBox()
        Me.TB_UN13 = New System.Windows.Forms.TextBox()
        Me.TB_UN14 = New System.Windows.Forms.TextBox()
        Me.TB_UN15 = New System.Windows.Forms.TextBox()
        Me.TB_PW10 = New System.Windows.Forms.TextBox()
        Me.TB_PW11 = New System.Windows.Forms.TextBox()
        Me.TB_PW12 = New System.Windows.Forms.TextBox()
        Me.TB_PW13 = New System.Windows.Forms.TextBox()
        Me.TB_PW14 = New System.Windows.Forms.TextBox()
        Me.TB_PW15 = New System.Windows.Forms.TextBox()
        Me.TB_LE10 = New System.Windows.Forms.TextBox()
        Me.TB_LE11 = New System.Windows.Forms.TextBox()
        Me.TB_LE12 = New System.Windows.Forms.TextBox()
        Me.TB_LE13 = New System.Windows.Forms.TextBox()
        Me.TB_LE14 = New System.Windows.Forms.TextBox()
        Me.TB_LE15 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'L_UN
        '
        Me.L_UN.AutoSize = True
        Me.L_UN.Location = New System.Drawing.Point(12, 9)
        Me.L_UN.Name = "L_UN"
        Me.L_UN.Size = New System.Drawing.Size(55, 13)
        Me.L_UN.TabIndex = 3
        Me.L_UN.Text = "Username"
        '
        'TB_UN00
        '
        Me.TB_UN00.Location = New System.Drawing.Point(12, 30)
        Me.TB_UN00.Name = "TB_UN00"
        Me.TB_UN00.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN00.TabIndex = 7
        Me.TB_UN00.Text = "Supervisor"
        '
        'TB_UN01
        '
        Me.TB_UN01.Location = New System.Drawing.Point(12, 55)
        Me.TB_UN01.Name = "TB_UN01"
        Me.TB_UN01.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN01.TabIndex = 10
        '
        'TB_UN02
        '
        Me.TB_UN02.Location = New System.Drawing.Point(12, 80)
        Me.TB_UN02.Name = "TB_UN02"
        Me.TB_UN02.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN02.TabIndex = 13
        '
        'TB_UN03
        '
        Me.TB_UN03.Location = New System.Drawing.Point(12, 105)
        Me.TB_UN03.Name = "TB_UN03"
        Me.TB_UN03.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN03.TabIndex = 16
        '
        'TB_UN04
        '
        Me.TB_UN04.Location = New System.Drawing.Point(12, 130)
        Me.TB_UN04.Name = "TB_UN04"
        Me.TB_UN04.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN04.TabIndex = 19
        '
        'TB_UN05
        '
        Me.TB_UN05.Location = New System.Drawing.Point(12, 155)
        Me.TB_UN05.Name = "TB_UN05"
        Me.TB_UN05.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN05.TabIndex = 22
        '
        'TB_UN06
        '
        Me.TB_UN06.Location = New System.Drawing.Point(12, 180)
        Me.TB_UN06.Name = "TB_UN06"
        Me.TB_UN06.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN06.TabIndex = 25
        '
        'TB_UN07
        '
        Me.TB_UN07.Location = New System.Drawing.Point(12, 205)
        Me.TB_UN07.Name = "TB_UN07"
        Me.TB_UN07.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN07.TabIndex = 28
        '
        'TB_UN08
        '
        Me.TB_UN08.Location = New System.Drawing.Point(12, 230)
        Me.TB_UN08.Name = "TB_UN08"
        Me.TB_UN08.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN08.TabIndex = 31
        '
        'TB_UN09
        '
        Me.TB_UN09.Location = New System.Drawing.Point(12, 255)
        Me.TB_UN09.Name = "TB_UN09"
        Me.TB_UN09.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN09.TabIndex = 34
        '
        'L_PW
        '
        Me.L_PW.AutoSize = True
        Me.L_PW.Location = New System.Drawing.Point(92, 9)
        Me.L_PW.Name = "L_PW"
        Me.L_PW.Size = New System.Drawing.Size(53, 13)
        Me.L_PW.TabIndex = 5
        Me.L_PW.Text = "Password"
        '
        'TB_PW00
        '
        Me.TB_PW00.Location = New System.Drawing.Point(92, 30)
        Me.TB_PW00.Name = "TB_PW00"
        Me.TB_PW00.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW00.TabIndex = 8
        Me.TB_PW00.Text = "changeme"
        Me.TB_PW00.UseSystemPasswordChar = True
        '
        'TB_PW01
        '
        Me.TB_PW01.Location = New System.Drawing.Point(92, 55)
        Me.TB_PW01.Name = "TB_PW01"
        Me.TB_PW01.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW01.TabIndex = 11
        Me.TB_PW01.UseSystemPasswordChar = True
        '
        'TB_PW02
        '
        Me.TB_PW02.Location = New System.Drawing.Point(92, 80)
        Me.TB_PW02.Name = "TB_PW02"
        Me.TB_PW02.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW02.TabIndex = 14
        Me.TB_PW02.UseSystemPasswordChar = True
        '
        'TB_PW03
        '
        Me.TB_PW03.Location = New System.Drawing.Point(92, 105)
        Me.TB_PW03.Name = "TB_PW03"
        Me.TB_PW03.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW03.TabIndex = 17
        Me.TB_PW03.UseSystemPasswordChar = True
        '
        'TB_PW04
        '
        Me.TB_PW04.Location = New System.Drawing.Point(92, 130)
        Me.TB_PW04.Name = "TB_PW04"
        Me.TB_PW04.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW04.TabIndex = 20
        Me.TB_PW04.UseSystemPasswordChar = True
        '
        'TB_PW05
        '
        Me.TB_PW05.Location = New System.Drawing.Point(92, 155)
        Me.TB_PW05.Name = "TB_PW05"
        Me.TB_PW05.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW05.TabIndex = 23
        Me.TB_PW05.UseSystemPasswordChar = True
        '
        'TB_PW06
        '
        Me.TB_PW06.Location = New System.Drawing.Point(92, 180)
        Me.TB_PW06.Name = "TB_PW06"
        Me.TB_PW06.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW06.TabIndex = 26
        Me.TB_PW06.UseSystemPasswordChar = True
        '
        'TB_PW07
        '
        Me.TB_PW07.Location = New System.Drawing.Point(92, 205)
        Me.TB_PW07.Name = "TB_PW07"
        Me.TB_PW07.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW07.TabIndex = 29
        Me.TB_PW07.UseSystemPasswordChar = True
        '
        'TB_PW08
        '
        Me.TB_PW08.Location = New System.Drawing.Point(92, 230)
        Me.TB_PW08.Name = "TB_PW08"
        Me.TB_PW08.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW08.TabIndex = 32
        Me.TB_PW08.UseSystemPasswordChar = True
        '
        'TB_PW09
        '
        Me.TB_PW09.Location = New System.Drawing.Point(92, 255)
        Me.TB_PW09.Name = "TB_PW09"
        Me.TB_PW09.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW09.TabIndex = 35
        Me.TB_PW09.UseSystemPasswordChar = True
        '
        'L_LE
        '
        Me.L_LE.AutoSize = True
        Me.L_LE.Location = New System.Drawing.Point(172, 9)
        Me.L_LE.Name = "L_LE"
        Me.L_LE.Size = New System.Drawing.Size(38, 13)
        Me.L_LE.TabIndex = 6
        Me.L_LE.Text = "Levels"
        '
        'TB_LE00
        '
        Me.TB_LE00.Location = New System.Drawing.Point(172, 30)
        Me.TB_LE00.Name = "TB_LE00"
        Me.TB_LE00.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE00.TabIndex = 9
        Me.TB_LE00.Text = "012349"
        '
        'TB_LE01
        '
        Me.TB_LE01.Location = New System.Drawing.Point(172, 55)
        Me.TB_LE01.Name = "TB_LE01"
        Me.TB_LE01.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE01.TabIndex = 12
        '
        'TB_LE02
        '
        Me.TB_LE02.Location = New System.Drawing.Point(172, 80)
        Me.TB_LE02.Name = "TB_LE02"
        Me.TB_LE02.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE02.TabIndex = 15
        '
        'TB_LE03
        '
        Me.TB_LE03.Location = New System.Drawing.Point(172, 105)
        Me.TB_LE03.Name = "TB_LE03"
        Me.TB_LE03.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE03.TabIndex = 18
        '
        'TB_LE04
        '
        Me.TB_LE04.Location = New System.Drawing.Point(172, 130)
        Me.TB_LE04.Name = "TB_LE04"
        Me.TB_LE04.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE04.TabIndex = 21
        '
        'TB_LE05
        '
        Me.TB_LE05.Location = New System.Drawing.Point(172, 155)
        Me.TB_LE05.Name = "TB_LE05"
        Me.TB_LE05.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE05.TabIndex = 24
        '
        'TB_LE06
        '
        Me.TB_LE06.Location = New System.Drawing.Point(172, 180)
        Me.TB_LE06.Name = "TB_LE06"
        Me.TB_LE06.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE06.TabIndex = 27
        '
        'TB_LE07
        '
        Me.TB_LE07.Location = New System.Drawing.Point(172, 205)
        Me.TB_LE07.Name = "TB_LE07"
        Me.TB_LE07.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE07.TabIndex = 30
        '
        'TB_LE08
        '
        Me.TB_LE08.Location = New System.Drawing.Point(172, 230)
        Me.TB_LE08.Name = "TB_LE08"
        Me.TB_LE08.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE08.TabIndex = 33
        '
        'TB_LE09
        '
        Me.TB_LE09.Location = New System.Drawing.Point(172, 255)
        Me.TB_LE09.Name = "TB_LE09"
        Me.TB_LE09.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE09.TabIndex = 36
        '
        'B_cancel
        '
        Me.B_cancel.Location = New System.Drawing.Point(234, 373)
        Me.B_cancel.Name = "B_cancel"
        Me.B_cancel.Size = New System.Drawing.Size(152, 23)
        Me.B_cancel.TabIndex = 2
        Me.B_cancel.Text = "cancel"
        Me.B_cancel.UseVisualStyleBackColor = True
        '
        'B_save
        '
        Me.B_save.Location = New System.Drawing.Point(234, 402)
        Me.B_save.Name = "B_save"
        Me.B_save.Size = New System.Drawing.Size(152, 23)
        Me.B_save.TabIndex = 1
        Me.B_save.Text = "save"
        Me.B_save.UseVisualStyleBackColor = True
        '
        'L_LI
        '
        Me.L_LI.Location = New System.Drawing.Point(234, 9)
        Me.L_LI.Name = "L_LI"
        Me.L_LI.Size = New System.Drawing.Size(152, 17)
        Me.L_LI.TabIndex = 38
        Me.L_LI.Text = "Levelinfo"
        Me.L_LI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_LevelInfo
        '
        Me.TB_LevelInfo.Enabled = False
        Me.TB_LevelInfo.Location = New System.Drawing.Point(234, 30)
        Me.TB_LevelInfo.Multiline = True
        Me.TB_LevelInfo.Name = "TB_LevelInfo"
        Me.TB_LevelInfo.Size = New System.Drawing.Size(152, 135)
        Me.TB_LevelInfo.TabIndex = 40
        Me.TB_LevelInfo.Text = "0 = This Login Manager" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1 = Adress Definition" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2 = Settings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 = Standard Manager" &
    "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4 = Calibration and Validation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9 = New Test"
        '
        'CB_aktiv
        '
        Me.CB_aktiv.AutoSize = True
        Me.CB_aktiv.Location = New System.Drawing.Point(252, 182)
        Me.CB_aktiv.Name = "CB_aktiv"
        Me.CB_aktiv.Size = New System.Drawing.Size(91, 17)
        Me.CB_aktiv.TabIndex = 39
        Me.CB_aktiv.Text = "LogMan aktiv"
        Me.C1SuperTooltip1.SetToolTip(Me.CB_aktiv, "<b><u>checked</u></b><br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Password needed for all levels<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<b><u>unchecked</b></u></b><br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "p" &
                "assword needed only for Login Manager")
        Me.CB_aktiv.UseVisualStyleBackColor = True
        '
        'CB_hide
        '
        Me.CB_hide.AutoSize = True
        Me.CB_hide.Checked = True
        Me.CB_hide.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_hide.Location = New System.Drawing.Point(252, 208)
        Me.CB_hide.Name = "CB_hide"
        Me.CB_hide.Size = New System.Drawing.Size(86, 17)
        Me.CB_hide.TabIndex = 37
        Me.CB_hide.Text = "hide PassW."
        Me.CB_hide.UseVisualStyleBackColor = True
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'TB_UN10
        '
        Me.TB_UN10.Location = New System.Drawing.Point(12, 280)
        Me.TB_UN10.Name = "TB_UN10"
        Me.TB_UN10.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN10.TabIndex = 41
        '
        'TB_UN11
        '
        Me.TB_UN11.Location = New System.Drawing.Point(12, 305)
        Me.TB_UN11.Name = "TB_UN11"
        Me.TB_UN11.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN11.TabIndex = 44
        '
        'TB_UN12
        '
        Me.TB_UN12.Location = New System.Drawing.Point(12, 330)
        Me.TB_UN12.Name = "TB_UN12"
        Me.TB_UN12.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN12.TabIndex = 47
        '
        'TB_UN13
        '
        Me.TB_UN13.Location = New System.Drawing.Point(12, 355)
        Me.TB_UN13.Name = "TB_UN13"
        Me.TB_UN13.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN13.TabIndex = 50
        '
        'TB_UN14
        '
        Me.TB_UN14.Location = New System.Drawing.Point(12, 380)
        Me.TB_UN14.Name = "TB_UN14"
        Me.TB_UN14.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN14.TabIndex = 53
        '
        'TB_UN15
        '
        Me.TB_UN15.Location = New System.Drawing.Point(12, 405)
        Me.TB_UN15.Name = "TB_UN15"
        Me.TB_UN15.Size = New System.Drawing.Size(72, 20)
        Me.TB_UN15.TabIndex = 56
        '
        'TB_PW10
        '
        Me.TB_PW10.Location = New System.Drawing.Point(92, 280)
        Me.TB_PW10.Name = "TB_PW10"
        Me.TB_PW10.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW10.TabIndex = 42
        Me.TB_PW10.UseSystemPasswordChar = True
        '
        'TB_PW11
        '
        Me.TB_PW11.Location = New System.Drawing.Point(92, 305)
        Me.TB_PW11.Name = "TB_PW11"
        Me.TB_PW11.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW11.TabIndex = 45
        Me.TB_PW11.UseSystemPasswordChar = True
        '
        'TB_PW12
        '
        Me.TB_PW12.Location = New System.Drawing.Point(92, 330)
        Me.TB_PW12.Name = "TB_PW12"
        Me.TB_PW12.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW12.TabIndex = 48
        Me.TB_PW12.UseSystemPasswordChar = True
        '
        'TB_PW13
        '
        Me.TB_PW13.Location = New System.Drawing.Point(92, 355)
        Me.TB_PW13.Name = "TB_PW13"
        Me.TB_PW13.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW13.TabIndex = 51
        Me.TB_PW13.UseSystemPasswordChar = True
        '
        'TB_PW14
        '
        Me.TB_PW14.Location = New System.Drawing.Point(92, 380)
        Me.TB_PW14.Name = "TB_PW14"
        Me.TB_PW14.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW14.TabIndex = 54
        Me.TB_PW14.UseSystemPasswordChar = True
        '
        'TB_PW15
        '
        Me.TB_PW15.Location = New System.Drawing.Point(92, 405)
        Me.TB_PW15.Name = "TB_PW15"
        Me.TB_PW15.Size = New System.Drawing.Size(72, 20)
        Me.TB_PW15.TabIndex = 57
        Me.TB_PW15.UseSystemPasswordChar = True
        '
        'TB_LE10
        '
        Me.TB_LE10.Location = New System.Drawing.Point(172, 280)
        Me.TB_LE10.Name = "TB_LE10"
        Me.TB_LE10.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE10.TabIndex = 43
        '
        'TB_LE11
        '
        Me.TB_LE11.Location = New System.Drawing.Point(172, 305)
        Me.TB_LE11.Name = "TB_LE11"
        Me.TB_LE11.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE11.TabIndex = 46
        '
        'TB_LE12
        '
        Me.TB_LE12.Location = New System.Drawing.Point(172, 330)
        Me.TB_LE12.Name = "TB_LE12"
        Me.TB_LE12.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE12.TabIndex = 49
        '
        'TB_LE13
        '
        Me.TB_LE13.Location = New System.Drawing.Point(172, 355)
        Me.TB_LE13.Name = "TB_LE13"
        Me.TB_LE13.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE13.TabIndex = 52
        '
        'TB_LE14
        '
        Me.TB_LE14.Location = New System.Drawing.Point(172, 380)
        Me.TB_LE14.Name = "TB_LE14"
        Me.TB_LE14.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE14.TabIndex = 55
        '
        'TB_LE15
        '
        Me.TB_LE15.Location = New System.Drawing.Point(172, 405)
        Me.TB_LE15.Name = "TB_LE15"
        Me.TB_LE15.Size = New System.Drawing.Size(56, 20)
        Me.TB_LE15.TabIndex = 58
        '
        'F_LoginMan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(398, 437)
        Me.ControlBox = False
        Me.Controls.Add(Me.TB_UN10)
        Me.Controls.Add(Me.TB_UN11)
        Me.Controls.Add(Me.TB_UN12)
        Me.Controls.Add(Me.TB_UN13)
        Me.Controls.Add(Me.TB_UN14)
        Me.Controls.Add(Me.TB_UN15)
        Me.Controls.Add(Me.TB_PW10)
        Me.Controls.Add(Me.TB_PW11)
        Me.Controls.Add(Me.TB_PW12)
        Me.Controls.Add(Me.TB_PW13)
        Me.Controls.Add(Me.TB_PW14)
        Me.Controls.Add(Me.TB_PW15)
        Me.Controls.Add(Me.TB_LE10)
        Me.Controls.Add(Me.TB_LE11)
        Me.Controls.Add(Me.TB_LE12)
        Me.Controls.Add(Me.TB_LE13)
        Me.Controls.Add(Me.TB_LE14)
        Me.Controls.Add(Me.TB_LE15)
        Me.Controls.Add(Me.L_UN)
        Me.Controls.Add(Me.TB_UN00)
        Me.Controls.Add(Me.TB_UN01)
        Me.Controls.Add(Me.TB_UN02)
        Me.Controls.Add(Me.TB_UN03)
        Me.Controls.Add(Me.TB_UN04)
        Me.Controls.Add(Me.TB_UN05)
        Me.Controls.Add(Me.TB_UN06)
        Me.Controls.Add(Me.TB_UN07)
        Me.Controls.Add(Me.TB_UN08)
        Me.Controls.Add(Me.TB_UN09)
        Me.Controls.Add(Me.L_PW)
        Me.Controls.Add(Me.TB_PW00)
        Me.Controls.Add(Me.TB_PW01)
        Me.Controls.Add(Me.TB_PW02)
        Me.Controls.Add(Me.TB_PW03)
        Me.Controls.Add(Me.TB_PW04)
        Me.Controls.Add(Me.TB_PW05)
        Me.Controls.Add(Me.TB_PW06)
        Me.Controls.Add(Me.TB_PW07)
        Me.Controls.Add(Me.TB_PW08)
        Me.Controls.Add(Me.TB_PW09)
        Me.Controls.Add(Me.L_LE)
        Me.Controls.Add(Me.TB_LE00)
        Me.Controls.Add(Me.TB_LE01)
        Me.Controls.Add(Me.TB_LE02)
        Me.Controls.Add(Me.TB_LE03)
        Me.Controls.Add(Me.TB_LE04)
        Me.Controls.Add(Me.TB_LE05)
        Me.Controls.Add(Me.TB_LE06)
        Me.Controls.Add(Me.TB_LE07)
        Me.Controls.Add(Me.TB_LE08)
        Me.Controls.Add(Me.TB_LE09)
        Me.Controls.Add(Me.B_cancel)
        Me.Controls.Add(Me.B_save)
        Me.Controls.Add(Me.L_LI)
        Me.Controls.Add(Me.TB_LevelInfo)
        Me.Controls.Add(Me.CB_aktiv)
        Me.Controls.Add(Me.CB_hide)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(414, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(414, 342)
        Me.Name = "F_LoginMan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login Manager"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L_UN As System.Windows.Forms.Label
    Friend WithEvents TB_UN00 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN01 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN02 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN03 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN04 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN05 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN06 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN07 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN08 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN09 As System.Windows.Forms.TextBox
    Friend WithEvents L_PW As System.Windows.Forms.Label
    Friend WithEvents TB_PW00 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW01 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW02 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW03 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW04 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW05 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW06 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW07 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW08 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW09 As System.Windows.Forms.TextBox
    Friend WithEvents L_LE As System.Windows.Forms.Label
    Friend WithEvents TB_LE00 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE01 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE02 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE03 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE04 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE05 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE06 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE07 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE08 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE09 As System.Windows.Forms.TextBox
    Friend WithEvents B_save As System.Windows.Forms.Button
    Friend WithEvents B_cancel As System.Windows.Forms.Button
    Friend WithEvents L_LI As System.Windows.Forms.Label
    Friend WithEvents TB_LevelInfo As System.Windows.Forms.TextBox
    Friend WithEvents CB_aktiv As System.Windows.Forms.CheckBox
    Friend WithEvents CB_hide As System.Windows.Forms.CheckBox
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents TB_UN10 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN11 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN12 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN13 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN14 As System.Windows.Forms.TextBox
    Friend WithEvents TB_UN15 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW10 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW11 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW12 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW13 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW14 As System.Windows.Forms.TextBox
    Friend WithEvents TB_PW15 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE10 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE11 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE12 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE13 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE14 As System.Windows.Forms.TextBox
    Friend WithEvents TB_LE15 As System.Windows.Forms.TextBox
End Class
