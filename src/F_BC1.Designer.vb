<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_BC1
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
        Me.BDO_CUp = New System.Windows.Forms.Button
        Me.Burstmachine = New System.Windows.Forms.GroupBox
        Me.L_WhatToDo = New System.Windows.Forms.Label
        Me.B_SetAdress = New System.Windows.Forms.Button
        Me.GroupBoxDO = New System.Windows.Forms.GroupBox
        Me.BDO_BPr = New System.Windows.Forms.Button
        Me.BDO_ABl = New System.Windows.Forms.Button
        Me.BDO_Manual_Burst = New System.Windows.Forms.Button
        Me.GroupBoxAI = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PB_ADW4 = New System.Windows.Forms.ProgressBar
        Me.PB_ADW3 = New System.Windows.Forms.ProgressBar
        Me.PB_ADW2 = New System.Windows.Forms.ProgressBar
        Me.PB_ADW1 = New System.Windows.Forms.ProgressBar
        Me.LCheck1 = New System.Windows.Forms.Label
        Me.L_ADW4 = New System.Windows.Forms.Label
        Me.L_ADW3 = New System.Windows.Forms.Label
        Me.L_ADW2 = New System.Windows.Forms.Label
        Me.L_ADW1 = New System.Windows.Forms.Label
        Me.GroupBoxDI = New System.Windows.Forms.GroupBox
        Me.LDI_MD = New System.Windows.Forms.Label
        Me.LDI_CU = New System.Windows.Forms.Label
        Me.LDI_LP = New System.Windows.Forms.Label
        Me.Burstmachine.SuspendLayout()
        Me.GroupBoxDO.SuspendLayout()
        Me.GroupBoxAI.SuspendLayout()
        Me.GroupBoxDI.SuspendLayout()
        Me.SuspendLayout()
        '
        'BDO_CUp
        '
        Me.BDO_CUp.Enabled = False
        Me.BDO_CUp.Location = New System.Drawing.Point(80, 44)
        Me.BDO_CUp.Name = "BDO_CUp"
        Me.BDO_CUp.Size = New System.Drawing.Size(38, 38)
        Me.BDO_CUp.TabIndex = 6
        Me.BDO_CUp.Text = "Cup"
        Me.BDO_CUp.UseVisualStyleBackColor = True
        '
        'Burstmachine
        '
        Me.Burstmachine.Controls.Add(Me.L_WhatToDo)
        Me.Burstmachine.Controls.Add(Me.B_SetAdress)
        Me.Burstmachine.Controls.Add(Me.GroupBoxDO)
        Me.Burstmachine.Controls.Add(Me.GroupBoxAI)
        Me.Burstmachine.Controls.Add(Me.GroupBoxDI)
        Me.Burstmachine.Location = New System.Drawing.Point(8, 8)
        Me.Burstmachine.Name = "Burstmachine"
        Me.Burstmachine.Size = New System.Drawing.Size(254, 184)
        Me.Burstmachine.TabIndex = 2
        Me.Burstmachine.TabStop = False
        Me.Burstmachine.Text = "Burstmachine"
        '
        'L_WhatToDo
        '
        Me.L_WhatToDo.Location = New System.Drawing.Point(6, 33)
        Me.L_WhatToDo.Name = "L_WhatToDo"
        Me.L_WhatToDo.Size = New System.Drawing.Size(242, 23)
        Me.L_WhatToDo.TabIndex = 5
        Me.L_WhatToDo.Text = "What To Do ?"
        Me.L_WhatToDo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.L_WhatToDo.Visible = False
        '
        'B_SetAdress
        '
        Me.B_SetAdress.Enabled = False
        Me.B_SetAdress.Location = New System.Drawing.Point(36, 59)
        Me.B_SetAdress.Name = "B_SetAdress"
        Me.B_SetAdress.Size = New System.Drawing.Size(182, 23)
        Me.B_SetAdress.TabIndex = 4
        Me.B_SetAdress.Text = "Set adress to here"
        Me.B_SetAdress.UseVisualStyleBackColor = True
        Me.B_SetAdress.Visible = False
        '
        'GroupBoxDO
        '
        Me.GroupBoxDO.Controls.Add(Me.BDO_CUp)
        Me.GroupBoxDO.Controls.Add(Me.BDO_BPr)
        Me.GroupBoxDO.Controls.Add(Me.BDO_ABl)
        Me.GroupBoxDO.Controls.Add(Me.BDO_Manual_Burst)
        Me.GroupBoxDO.Location = New System.Drawing.Point(126, 92)
        Me.GroupBoxDO.Name = "GroupBoxDO"
        Me.GroupBoxDO.Size = New System.Drawing.Size(122, 86)
        Me.GroupBoxDO.TabIndex = 2
        Me.GroupBoxDO.TabStop = False
        Me.GroupBoxDO.Text = "Digital Outputs"
        '
        'BDO_BPr
        '
        Me.BDO_BPr.Enabled = False
        Me.BDO_BPr.Location = New System.Drawing.Point(42, 44)
        Me.BDO_BPr.Name = "BDO_BPr"
        Me.BDO_BPr.Size = New System.Drawing.Size(38, 38)
        Me.BDO_BPr.TabIndex = 5
        Me.BDO_BPr.Text = "Bulb" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BDO_BPr.UseVisualStyleBackColor = True
        '
        'BDO_ABl
        '
        Me.BDO_ABl.Enabled = False
        Me.BDO_ABl.Location = New System.Drawing.Point(4, 44)
        Me.BDO_ABl.Name = "BDO_ABl"
        Me.BDO_ABl.Size = New System.Drawing.Size(38, 38)
        Me.BDO_ABl.TabIndex = 4
        Me.BDO_ABl.Text = "Air" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BDO_ABl.UseVisualStyleBackColor = True
        '
        'BDO_Manual_Burst
        '
        Me.BDO_Manual_Burst.Location = New System.Drawing.Point(4, 19)
        Me.BDO_Manual_Burst.Name = "BDO_Manual_Burst"
        Me.BDO_Manual_Burst.Size = New System.Drawing.Size(114, 23)
        Me.BDO_Manual_Burst.TabIndex = 3
        Me.BDO_Manual_Burst.Text = "manual output"
        Me.BDO_Manual_Burst.UseVisualStyleBackColor = True
        '
        'GroupBoxAI
        '
        Me.GroupBoxAI.Controls.Add(Me.Label1)
        Me.GroupBoxAI.Controls.Add(Me.Label2)
        Me.GroupBoxAI.Controls.Add(Me.Label3)
        Me.GroupBoxAI.Controls.Add(Me.Label4)
        Me.GroupBoxAI.Controls.Add(Me.PB_ADW4)
        Me.GroupBoxAI.Controls.Add(Me.PB_ADW3)
        Me.GroupBoxAI.Controls.Add(Me.PB_ADW2)
        Me.GroupBoxAI.Controls.Add(Me.PB_ADW1)
        Me.GroupBoxAI.Controls.Add(Me.LCheck1)
        Me.GroupBoxAI.Controls.Add(Me.L_ADW4)
        Me.GroupBoxAI.Controls.Add(Me.L_ADW3)
        Me.GroupBoxAI.Controls.Add(Me.L_ADW2)
        Me.GroupBoxAI.Controls.Add(Me.L_ADW1)
        Me.GroupBoxAI.Location = New System.Drawing.Point(6, 19)
        Me.GroupBoxAI.Name = "GroupBoxAI"
        Me.GroupBoxAI.Size = New System.Drawing.Size(114, 159)
        Me.GroupBoxAI.TabIndex = 3
        Me.GroupBoxAI.TabStop = False
        Me.GroupBoxAI.Text = "Analog Inputs"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Keys:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Time:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Limit:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Pressure:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PB_ADW4
        '
        Me.PB_ADW4.ForeColor = System.Drawing.Color.Yellow
        Me.PB_ADW4.Location = New System.Drawing.Point(7, 138)
        Me.PB_ADW4.Name = "PB_ADW4"
        Me.PB_ADW4.RightToLeftLayout = True
        Me.PB_ADW4.Size = New System.Drawing.Size(100, 16)
        Me.PB_ADW4.Step = 1
        Me.PB_ADW4.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB_ADW4.TabIndex = 10
        '
        'PB_ADW3
        '
        Me.PB_ADW3.ForeColor = System.Drawing.Color.Lime
        Me.PB_ADW3.Location = New System.Drawing.Point(7, 103)
        Me.PB_ADW3.Name = "PB_ADW3"
        Me.PB_ADW3.Size = New System.Drawing.Size(100, 16)
        Me.PB_ADW3.Step = 1
        Me.PB_ADW3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB_ADW3.TabIndex = 9
        '
        'PB_ADW2
        '
        Me.PB_ADW2.ForeColor = System.Drawing.Color.Lime
        Me.PB_ADW2.Location = New System.Drawing.Point(7, 68)
        Me.PB_ADW2.Name = "PB_ADW2"
        Me.PB_ADW2.Size = New System.Drawing.Size(100, 16)
        Me.PB_ADW2.Step = 1
        Me.PB_ADW2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB_ADW2.TabIndex = 8
        '
        'PB_ADW1
        '
        Me.PB_ADW1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.PB_ADW1.Location = New System.Drawing.Point(7, 33)
        Me.PB_ADW1.Name = "PB_ADW1"
        Me.PB_ADW1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PB_ADW1.Size = New System.Drawing.Size(100, 16)
        Me.PB_ADW1.Step = 1
        Me.PB_ADW1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB_ADW1.TabIndex = 7
        '
        'LCheck1
        '
        Me.LCheck1.AutoSize = True
        Me.LCheck1.Location = New System.Drawing.Point(6, 137)
        Me.LCheck1.Name = "LCheck1"
        Me.LCheck1.Size = New System.Drawing.Size(10, 13)
        Me.LCheck1.TabIndex = 6
        Me.LCheck1.Text = "."
        '
        'L_ADW4
        '
        Me.L_ADW4.Location = New System.Drawing.Point(66, 122)
        Me.L_ADW4.Name = "L_ADW4"
        Me.L_ADW4.Size = New System.Drawing.Size(40, 13)
        Me.L_ADW4.TabIndex = 3
        Me.L_ADW4.Text = "---.-"
        Me.L_ADW4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ADW3
        '
        Me.L_ADW3.Location = New System.Drawing.Point(66, 87)
        Me.L_ADW3.Name = "L_ADW3"
        Me.L_ADW3.Size = New System.Drawing.Size(40, 13)
        Me.L_ADW3.TabIndex = 2
        Me.L_ADW3.Text = "---.-"
        Me.L_ADW3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ADW2
        '
        Me.L_ADW2.Location = New System.Drawing.Point(66, 52)
        Me.L_ADW2.Name = "L_ADW2"
        Me.L_ADW2.Size = New System.Drawing.Size(40, 13)
        Me.L_ADW2.TabIndex = 1
        Me.L_ADW2.Text = "---.-"
        Me.L_ADW2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_ADW1
        '
        Me.L_ADW1.Location = New System.Drawing.Point(66, 17)
        Me.L_ADW1.Name = "L_ADW1"
        Me.L_ADW1.Size = New System.Drawing.Size(40, 13)
        Me.L_ADW1.TabIndex = 0
        Me.L_ADW1.Text = "---.-"
        Me.L_ADW1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxDI
        '
        Me.GroupBoxDI.Controls.Add(Me.LDI_MD)
        Me.GroupBoxDI.Controls.Add(Me.LDI_CU)
        Me.GroupBoxDI.Controls.Add(Me.LDI_LP)
        Me.GroupBoxDI.Location = New System.Drawing.Point(126, 19)
        Me.GroupBoxDI.Name = "GroupBoxDI"
        Me.GroupBoxDI.Size = New System.Drawing.Size(122, 67)
        Me.GroupBoxDI.TabIndex = 1
        Me.GroupBoxDI.TabStop = False
        Me.GroupBoxDI.Text = "Digital Inputs"
        '
        'LDI_MD
        '
        Me.LDI_MD.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDI_MD.Location = New System.Drawing.Point(6, 46)
        Me.LDI_MD.Name = "LDI_MD"
        Me.LDI_MD.Size = New System.Drawing.Size(100, 16)
        Me.LDI_MD.TabIndex = 2
        Me.LDI_MD.Text = "Bulb-Pressure"
        Me.LDI_MD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LDI_CU
        '
        Me.LDI_CU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDI_CU.Location = New System.Drawing.Point(6, 30)
        Me.LDI_CU.Name = "LDI_CU"
        Me.LDI_CU.Size = New System.Drawing.Size(100, 16)
        Me.LDI_CU.TabIndex = 1
        Me.LDI_CU.Text = "Cup-Up"
        Me.LDI_CU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LDI_LP
        '
        Me.LDI_LP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDI_LP.Location = New System.Drawing.Point(6, 14)
        Me.LDI_LP.Name = "LDI_LP"
        Me.LDI_LP.Size = New System.Drawing.Size(100, 16)
        Me.LDI_LP.TabIndex = 0
        Me.LDI_LP.Text = "Liter-Puls"
        Me.LDI_LP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F_BC1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(270, 198)
        Me.Controls.Add(Me.Burstmachine)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "F_BC1"
        Me.Text = "F__BC1"
        Me.Burstmachine.ResumeLayout(False)
        Me.GroupBoxDO.ResumeLayout(False)
        Me.GroupBoxAI.ResumeLayout(False)
        Me.GroupBoxAI.PerformLayout()
        Me.GroupBoxDI.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BDO_CUp As System.Windows.Forms.Button
    Friend WithEvents Burstmachine As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxDO As System.Windows.Forms.GroupBox
    Friend WithEvents BDO_BPr As System.Windows.Forms.Button
    Friend WithEvents BDO_ABl As System.Windows.Forms.Button
    Friend WithEvents BDO_Manual_Burst As System.Windows.Forms.Button
    Friend WithEvents GroupBoxAI As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxDI As System.Windows.Forms.GroupBox
    Friend WithEvents LDI_MD As System.Windows.Forms.Label
    Friend WithEvents LDI_CU As System.Windows.Forms.Label
    Friend WithEvents LDI_LP As System.Windows.Forms.Label
    Friend WithEvents L_ADW1 As System.Windows.Forms.Label
    Friend WithEvents L_ADW4 As System.Windows.Forms.Label
    Friend WithEvents L_ADW3 As System.Windows.Forms.Label
    Friend WithEvents L_ADW2 As System.Windows.Forms.Label
    Friend WithEvents LCheck1 As System.Windows.Forms.Label
    Friend WithEvents PB_ADW4 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB_ADW3 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB_ADW2 As System.Windows.Forms.ProgressBar
    Friend WithEvents PB_ADW1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents B_SetAdress As System.Windows.Forms.Button
    Friend WithEvents L_WhatToDo As System.Windows.Forms.Label
End Class
