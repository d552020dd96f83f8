<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FZ_PlayRecord
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.B_RecFile = New System.Windows.Forms.Button()
        Me.L_Filename = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TB_File = New System.Windows.Forms.TextBox()
        Me.L_Lineal = New System.Windows.Forms.Label()
        Me.B_PlaySim = New System.Windows.Forms.Button()
        Me.TB_SelLine = New System.Windows.Forms.TextBox()
        Me.NUD_LineNr = New System.Windows.Forms.NumericUpDown()
        Me.L_NUD = New System.Windows.Forms.Label()
        Me.L_Min = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.CB_Skip0Head = New System.Windows.Forms.CheckBox()
        Me.CB_Endless = New System.Windows.Forms.CheckBox()
        Me.L_HeadsRunning = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.NUD_LineNr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'B_RecFile
        '
        Me.B_RecFile.Location = New System.Drawing.Point(12, 13)
        Me.B_RecFile.Name = "B_RecFile"
        Me.B_RecFile.Size = New System.Drawing.Size(90, 23)
        Me.B_RecFile.TabIndex = 0
        Me.B_RecFile.Text = "Recorded File"
        Me.B_RecFile.UseVisualStyleBackColor = True
        '
        'L_Filename
        '
        Me.L_Filename.AutoSize = True
        Me.L_Filename.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Filename.Location = New System.Drawing.Point(13, 43)
        Me.L_Filename.Name = "L_Filename"
        Me.L_Filename.Size = New System.Drawing.Size(77, 14)
        Me.L_Filename.TabIndex = 1
        Me.L_Filename.Text = "L_Filename"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TB_File
        '
        Me.TB_File.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TB_File.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_File.Location = New System.Drawing.Point(12, 100)
        Me.TB_File.MaxLength = 100000000
        Me.TB_File.Multiline = True
        Me.TB_File.Name = "TB_File"
        Me.TB_File.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TB_File.Size = New System.Drawing.Size(624, 315)
        Me.TB_File.TabIndex = 2
        Me.TB_File.WordWrap = False
        '
        'L_Lineal
        '
        Me.L_Lineal.AutoSize = True
        Me.L_Lineal.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Lineal.Location = New System.Drawing.Point(10, 83)
        Me.L_Lineal.Name = "L_Lineal"
        Me.L_Lineal.Size = New System.Drawing.Size(1015, 14)
        Me.L_Lineal.TabIndex = 3
        Me.L_Lineal.Text = "|1   3 4 5 6|2   3 4 5 6|3   3 4 5 6|4   3 4 5 6|5   3 4 5 6|6   3 4 5 6|7   3 4 " & _
            "5 6|8   3 4 5 6|9   3 4 5 6|0   3 4 5 6|1   3 4 5 6|2   3 4 5 6"
        '
        'B_PlaySim
        '
        Me.B_PlaySim.Enabled = False
        Me.B_PlaySim.Location = New System.Drawing.Point(547, 13)
        Me.B_PlaySim.Name = "B_PlaySim"
        Me.B_PlaySim.Size = New System.Drawing.Size(90, 23)
        Me.B_PlaySim.TabIndex = 4
        Me.B_PlaySim.Text = "Play Record"
        Me.B_PlaySim.UseVisualStyleBackColor = True
        '
        'TB_SelLine
        '
        Me.TB_SelLine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_SelLine.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_SelLine.Location = New System.Drawing.Point(12, 62)
        Me.TB_SelLine.Name = "TB_SelLine"
        Me.TB_SelLine.Size = New System.Drawing.Size(624, 20)
        Me.TB_SelLine.TabIndex = 5
        '
        'NUD_LineNr
        '
        Me.NUD_LineNr.Location = New System.Drawing.Point(286, 14)
        Me.NUD_LineNr.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.NUD_LineNr.Name = "NUD_LineNr"
        Me.NUD_LineNr.Size = New System.Drawing.Size(55, 20)
        Me.NUD_LineNr.TabIndex = 6
        Me.NUD_LineNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'L_NUD
        '
        Me.L_NUD.Location = New System.Drawing.Point(112, 14)
        Me.L_NUD.Name = "L_NUD"
        Me.L_NUD.Size = New System.Drawing.Size(164, 20)
        Me.L_NUD.TabIndex = 7
        Me.L_NUD.Text = "How many Lines:"
        Me.L_NUD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L_Min
        '
        Me.L_Min.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L_Min.Location = New System.Drawing.Point(411, 14)
        Me.L_Min.Name = "L_Min"
        Me.L_Min.Size = New System.Drawing.Size(131, 20)
        Me.L_Min.TabIndex = 8
        Me.L_Min.Text = "Running Time"
        Me.L_Min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HScrollBar1.Location = New System.Drawing.Point(13, 420)
        Me.HScrollBar1.Maximum = 1000
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(624, 15)
        Me.HScrollBar1.TabIndex = 11
        '
        'CB_Skip0Head
        '
        Me.CB_Skip0Head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CB_Skip0Head.AutoSize = True
        Me.CB_Skip0Head.Checked = True
        Me.CB_Skip0Head.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Skip0Head.Location = New System.Drawing.Point(12, 442)
        Me.CB_Skip0Head.Name = "CB_Skip0Head"
        Me.CB_Skip0Head.Size = New System.Drawing.Size(85, 17)
        Me.CB_Skip0Head.TabIndex = 12
        Me.CB_Skip0Head.Text = "Skip 0 Head"
        Me.CB_Skip0Head.UseVisualStyleBackColor = True
        '
        'CB_Endless
        '
        Me.CB_Endless.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CB_Endless.AutoSize = True
        Me.CB_Endless.Checked = True
        Me.CB_Endless.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_Endless.Location = New System.Drawing.Point(573, 442)
        Me.CB_Endless.Name = "CB_Endless"
        Me.CB_Endless.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CB_Endless.Size = New System.Drawing.Size(63, 17)
        Me.CB_Endless.TabIndex = 13
        Me.CB_Endless.Text = "Endless"
        Me.CB_Endless.UseVisualStyleBackColor = True
        '
        'L_HeadsRunning
        '
        Me.L_HeadsRunning.Location = New System.Drawing.Point(229, 443)
        Me.L_HeadsRunning.Name = "L_HeadsRunning"
        Me.L_HeadsRunning.Size = New System.Drawing.Size(20, 13)
        Me.L_HeadsRunning.TabIndex = 14
        Me.L_HeadsRunning.Text = "0"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(135, 443)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Heads Running:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'FZ_PlayRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(649, 471)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.L_HeadsRunning)
        Me.Controls.Add(Me.CB_Endless)
        Me.Controls.Add(Me.CB_Skip0Head)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.L_Min)
        Me.Controls.Add(Me.L_NUD)
        Me.Controls.Add(Me.NUD_LineNr)
        Me.Controls.Add(Me.TB_SelLine)
        Me.Controls.Add(Me.B_PlaySim)
        Me.Controls.Add(Me.L_Lineal)
        Me.Controls.Add(Me.TB_File)
        Me.Controls.Add(Me.L_Filename)
        Me.Controls.Add(Me.B_RecFile)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FZ_PlayRecord"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Play Recorded File"
        CType(Me.NUD_LineNr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents B_RecFile As System.Windows.Forms.Button
    Friend WithEvents L_Filename As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TB_File As System.Windows.Forms.TextBox
    Friend WithEvents L_Lineal As System.Windows.Forms.Label
    Friend WithEvents B_PlaySim As System.Windows.Forms.Button
    Friend WithEvents TB_SelLine As System.Windows.Forms.TextBox
    Friend WithEvents NUD_LineNr As System.Windows.Forms.NumericUpDown
    Friend WithEvents L_NUD As System.Windows.Forms.Label
    Friend WithEvents L_Min As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents CB_Skip0Head As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Endless As System.Windows.Forms.CheckBox
    Friend WithEvents L_HeadsRunning As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
