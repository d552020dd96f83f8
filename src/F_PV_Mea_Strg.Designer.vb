<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_PV_Mea_Strg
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
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.CB_1Head = New System.Windows.Forms.CheckBox
        Me.CB_1Desc = New System.Windows.Forms.CheckBox
        Me.CB_1Stat = New System.Windows.Forms.CheckBox
        Me.CB_Histo = New System.Windows.Forms.CheckBox
        Me.CB_SinRe = New System.Windows.Forms.CheckBox
        Me.CB_2Stat = New System.Windows.Forms.CheckBox
        Me.CB_2Desc = New System.Windows.Forms.CheckBox
        Me.CB_2Head = New System.Windows.Forms.CheckBox
        Me.TB_HistoHeight = New System.Windows.Forms.TextBox
        Me.CB_HiNPa = New System.Windows.Forms.CheckBox
        Me.CB_SrNPa = New System.Windows.Forms.CheckBox
        Me.CB_BaCol = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CB_EHSta = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.CoB_IdentNames = New System.Windows.Forms.ComboBox
        Me.L_Licensed = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(82, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1."
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(7, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Header"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(7, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Description"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(7, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 20)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Statistic"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(104, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 20)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "2+"
        Me.Label9.Visible = False
        '
        'CB_1Head
        '
        Me.CB_1Head.AutoSize = True
        Me.CB_1Head.Checked = True
        Me.CB_1Head.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_1Head.Location = New System.Drawing.Point(82, 29)
        Me.CB_1Head.Name = "CB_1Head"
        Me.CB_1Head.Size = New System.Drawing.Size(15, 14)
        Me.CB_1Head.TabIndex = 9
        Me.CB_1Head.UseVisualStyleBackColor = True
        '
        'CB_1Desc
        '
        Me.CB_1Desc.AutoSize = True
        Me.CB_1Desc.Checked = True
        Me.CB_1Desc.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_1Desc.Location = New System.Drawing.Point(82, 49)
        Me.CB_1Desc.Name = "CB_1Desc"
        Me.CB_1Desc.Size = New System.Drawing.Size(15, 14)
        Me.CB_1Desc.TabIndex = 10
        Me.CB_1Desc.UseVisualStyleBackColor = True
        '
        'CB_1Stat
        '
        Me.CB_1Stat.AutoSize = True
        Me.CB_1Stat.Checked = True
        Me.CB_1Stat.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_1Stat.Location = New System.Drawing.Point(82, 69)
        Me.CB_1Stat.Name = "CB_1Stat"
        Me.CB_1Stat.Size = New System.Drawing.Size(15, 14)
        Me.CB_1Stat.TabIndex = 11
        Me.CB_1Stat.UseVisualStyleBackColor = True
        '
        'CB_Histo
        '
        Me.CB_Histo.AutoSize = True
        Me.CB_Histo.Location = New System.Drawing.Point(10, 149)
        Me.CB_Histo.Name = "CB_Histo"
        Me.CB_Histo.Size = New System.Drawing.Size(73, 17)
        Me.CB_Histo.TabIndex = 12
        Me.CB_Histo.Text = "Histogram"
        Me.CB_Histo.UseVisualStyleBackColor = True
        '
        'CB_SinRe
        '
        Me.CB_SinRe.AutoSize = True
        Me.CB_SinRe.Location = New System.Drawing.Point(10, 229)
        Me.CB_SinRe.Name = "CB_SinRe"
        Me.CB_SinRe.Size = New System.Drawing.Size(93, 17)
        Me.CB_SinRe.TabIndex = 13
        Me.CB_SinRe.Text = "Single Results"
        Me.CB_SinRe.UseVisualStyleBackColor = True
        '
        'CB_2Stat
        '
        Me.CB_2Stat.AutoSize = True
        Me.CB_2Stat.Location = New System.Drawing.Point(104, 69)
        Me.CB_2Stat.Name = "CB_2Stat"
        Me.CB_2Stat.Size = New System.Drawing.Size(15, 14)
        Me.CB_2Stat.TabIndex = 16
        Me.CB_2Stat.UseVisualStyleBackColor = True
        Me.CB_2Stat.Visible = False
        '
        'CB_2Desc
        '
        Me.CB_2Desc.AutoSize = True
        Me.CB_2Desc.Location = New System.Drawing.Point(104, 49)
        Me.CB_2Desc.Name = "CB_2Desc"
        Me.CB_2Desc.Size = New System.Drawing.Size(15, 14)
        Me.CB_2Desc.TabIndex = 15
        Me.CB_2Desc.UseVisualStyleBackColor = True
        Me.CB_2Desc.Visible = False
        '
        'CB_2Head
        '
        Me.CB_2Head.AutoSize = True
        Me.CB_2Head.Location = New System.Drawing.Point(103, 29)
        Me.CB_2Head.Name = "CB_2Head"
        Me.CB_2Head.Size = New System.Drawing.Size(15, 14)
        Me.CB_2Head.TabIndex = 14
        Me.CB_2Head.UseVisualStyleBackColor = True
        Me.CB_2Head.Visible = False
        '
        'TB_HistoHeight
        '
        Me.TB_HistoHeight.Location = New System.Drawing.Point(10, 186)
        Me.TB_HistoHeight.Name = "TB_HistoHeight"
        Me.TB_HistoHeight.Size = New System.Drawing.Size(30, 20)
        Me.TB_HistoHeight.TabIndex = 19
        Me.TB_HistoHeight.Text = "100"
        Me.TB_HistoHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CB_HiNPa
        '
        Me.CB_HiNPa.AutoSize = True
        Me.CB_HiNPa.Location = New System.Drawing.Point(10, 169)
        Me.CB_HiNPa.Name = "CB_HiNPa"
        Me.CB_HiNPa.Size = New System.Drawing.Size(88, 17)
        Me.CB_HiNPa.TabIndex = 25
        Me.CB_HiNPa.Text = "on new page"
        Me.CB_HiNPa.UseVisualStyleBackColor = True
        '
        'CB_SrNPa
        '
        Me.CB_SrNPa.AutoSize = True
        Me.CB_SrNPa.Location = New System.Drawing.Point(10, 249)
        Me.CB_SrNPa.Name = "CB_SrNPa"
        Me.CB_SrNPa.Size = New System.Drawing.Size(88, 17)
        Me.CB_SrNPa.TabIndex = 24
        Me.CB_SrNPa.Text = "on new page"
        Me.CB_SrNPa.UseVisualStyleBackColor = True
        '
        'CB_BaCol
        '
        Me.CB_BaCol.AutoSize = True
        Me.CB_BaCol.Location = New System.Drawing.Point(10, 289)
        Me.CB_BaCol.Name = "CB_BaCol"
        Me.CB_BaCol.Size = New System.Drawing.Size(78, 17)
        Me.CB_BaCol.TabIndex = 23
        Me.CB_BaCol.Text = "Back Color"
        Me.CB_BaCol.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(47, 189)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 20)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "[mm] height"
        '
        'CB_EHSta
        '
        Me.CB_EHSta.AutoSize = True
        Me.CB_EHSta.Location = New System.Drawing.Point(10, 109)
        Me.CB_EHSta.Name = "CB_EHSta"
        Me.CB_EHSta.Size = New System.Drawing.Size(120, 17)
        Me.CB_EHSta.TabIndex = 26
        Me.CB_EHSta.Text = "Each Head Statistic"
        Me.CB_EHSta.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(7, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 20)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Page:"
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'CoB_IdentNames
        '
        Me.CoB_IdentNames.Cursor = System.Windows.Forms.Cursors.Default
        Me.CoB_IdentNames.FormattingEnabled = True
        Me.CoB_IdentNames.Location = New System.Drawing.Point(10, 312)
        Me.CoB_IdentNames.MaxDropDownItems = 20
        Me.CoB_IdentNames.Name = "CoB_IdentNames"
        Me.CoB_IdentNames.Size = New System.Drawing.Size(121, 21)
        Me.CoB_IdentNames.TabIndex = 29
        '
        'L_Licensed
        '
        Me.L_Licensed.Location = New System.Drawing.Point(7, 336)
        Me.L_Licensed.Name = "L_Licensed"
        Me.L_Licensed.Size = New System.Drawing.Size(121, 18)
        Me.L_Licensed.TabIndex = 30
        Me.L_Licensed.Text = "License ???"
        '
        'F_PV_Mea_Strg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(139, 361)
        Me.ControlBox = False
        Me.Controls.Add(Me.L_Licensed)
        Me.Controls.Add(Me.CoB_IdentNames)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CB_EHSta)
        Me.Controls.Add(Me.CB_HiNPa)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CB_SrNPa)
        Me.Controls.Add(Me.CB_BaCol)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TB_HistoHeight)
        Me.Controls.Add(Me.CB_2Stat)
        Me.Controls.Add(Me.CB_Histo)
        Me.Controls.Add(Me.CB_SinRe)
        Me.Controls.Add(Me.CB_1Desc)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CB_1Stat)
        Me.Controls.Add(Me.CB_2Desc)
        Me.Controls.Add(Me.CB_1Head)
        Me.Controls.Add(Me.CB_2Head)
        Me.Controls.Add(Me.Label9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "F_PV_Mea_Strg"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "VPE Control"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CB_1Head As System.Windows.Forms.CheckBox
    Friend WithEvents CB_1Desc As System.Windows.Forms.CheckBox
    Friend WithEvents CB_1Stat As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Histo As System.Windows.Forms.CheckBox
    Friend WithEvents CB_SinRe As System.Windows.Forms.CheckBox
    Friend WithEvents CB_2Stat As System.Windows.Forms.CheckBox
    Friend WithEvents CB_2Desc As System.Windows.Forms.CheckBox
    Friend WithEvents CB_2Head As System.Windows.Forms.CheckBox
    Friend WithEvents TB_HistoHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CB_BaCol As System.Windows.Forms.CheckBox
    Friend WithEvents CB_SrNPa As System.Windows.Forms.CheckBox
    Friend WithEvents CB_HiNPa As System.Windows.Forms.CheckBox
    Friend WithEvents CB_EHSta As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents CoB_IdentNames As System.Windows.Forms.ComboBox
    Friend WithEvents L_Licensed As System.Windows.Forms.Label
End Class
