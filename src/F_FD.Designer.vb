<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_FD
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_FD))
        Me.TB_TestFile = New System.Windows.Forms.TextBox()
        Me.B_FileName = New System.Windows.Forms.Button()
        Me.B_Start = New System.Windows.Forms.Button()
        Me.TB_Description = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.B_SM = New System.Windows.Forms.Button()
        Me.CB_SM = New System.Windows.Forms.ComboBox()
        Me.L_TestPath = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.B_save_template = New System.Windows.Forms.Button()
        Me.B_load_template = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'TB_TestFile
        '
        Me.TB_TestFile.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_TestFile.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_TestFile.Location = New System.Drawing.Point(74, 39)
        Me.TB_TestFile.Name = "TB_TestFile"
        Me.TB_TestFile.Size = New System.Drawing.Size(503, 20)
        Me.TB_TestFile.TabIndex = 0
        '
        'B_FileName
        '
        Me.B_FileName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B_FileName.Location = New System.Drawing.Point(583, 37)
        Me.B_FileName.Name = "B_FileName"
        Me.B_FileName.Size = New System.Drawing.Size(170, 23)
        Me.B_FileName.TabIndex = 3
        Me.B_FileName.Text = "search OLD or create NEW file"
        Me.B_FileName.UseVisualStyleBackColor = True
        '
        'B_Start
        '
        Me.B_Start.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B_Start.Enabled = False
        Me.B_Start.Location = New System.Drawing.Point(583, 260)
        Me.B_Start.Name = "B_Start"
        Me.B_Start.Size = New System.Drawing.Size(170, 23)
        Me.B_Start.TabIndex = 2
        Me.B_Start.Text = "Start-Test"
        Me.B_Start.UseVisualStyleBackColor = True
        '
        'TB_Description
        '
        Me.TB_Description.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_Description.Enabled = False
        Me.TB_Description.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.TB_Description.Location = New System.Drawing.Point(12, 66)
        Me.TB_Description.Multiline = True
        Me.TB_Description.Name = "TB_Description"
        Me.TB_Description.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TB_Description.Size = New System.Drawing.Size(565, 188)
        Me.TB_Description.TabIndex = 1
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "*.*"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 164
        Me.Label1.Text = "FileName : "
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.C1SuperTooltip1.RightToLeft = System.Windows.Forms.RightToLeft.Inherit
        '
        'B_SM
        '
        Me.B_SM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.B_SM.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_SM.Location = New System.Drawing.Point(339, 261)
        Me.B_SM.Name = "B_SM"
        Me.B_SM.Size = New System.Drawing.Size(19, 23)
        Me.B_SM.TabIndex = 168
        Me.B_SM.Text = "SM"
        Me.C1SuperTooltip1.SetToolTip(Me.B_SM, "left click toogle visibility - right click toogle window position")
        Me.B_SM.UseVisualStyleBackColor = True
        '
        'CB_SM
        '
        Me.CB_SM.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CB_SM.BackColor = System.Drawing.SystemColors.Window
        Me.CB_SM.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_SM.FormattingEnabled = True
        Me.CB_SM.Location = New System.Drawing.Point(12, 262)
        Me.CB_SM.Name = "CB_SM"
        Me.CB_SM.Size = New System.Drawing.Size(320, 22)
        Me.CB_SM.TabIndex = 167
        Me.C1SuperTooltip1.SetToolTip(Me.CB_SM, "choosen standard")
        '
        'L_TestPath
        '
        Me.L_TestPath.AutoSize = True
        Me.L_TestPath.Location = New System.Drawing.Point(74, 17)
        Me.L_TestPath.Name = "L_TestPath"
        Me.L_TestPath.Size = New System.Drawing.Size(45, 13)
        Me.L_TestPath.TabIndex = 166
        Me.L_TestPath.Text = "FilePath"
        Me.C1SuperTooltip1.SetToolTip(Me.L_TestPath, resources.GetString("L_TestPath.ToolTip"))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 165
        Me.Label2.Text = "FilePath : "
        '
        'B_save_template
        '
        Me.B_save_template.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B_save_template.Enabled = False
        Me.B_save_template.Location = New System.Drawing.Point(583, 150)
        Me.B_save_template.Name = "B_save_template"
        Me.B_save_template.Size = New System.Drawing.Size(170, 23)
        Me.B_save_template.TabIndex = 170
        Me.B_save_template.Text = "save template"
        Me.B_save_template.UseVisualStyleBackColor = True
        '
        'B_load_template
        '
        Me.B_load_template.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B_load_template.Enabled = False
        Me.B_load_template.Location = New System.Drawing.Point(583, 121)
        Me.B_load_template.Name = "B_load_template"
        Me.B_load_template.Size = New System.Drawing.Size(170, 23)
        Me.B_load_template.TabIndex = 169
        Me.B_load_template.Text = "load template"
        Me.B_load_template.UseVisualStyleBackColor = True
        '
        'F_FD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(765, 289)
        Me.Controls.Add(Me.B_save_template)
        Me.Controls.Add(Me.B_load_template)
        Me.Controls.Add(Me.B_SM)
        Me.Controls.Add(Me.CB_SM)
        Me.Controls.Add(Me.L_TestPath)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TB_Description)
        Me.Controls.Add(Me.B_Start)
        Me.Controls.Add(Me.B_FileName)
        Me.Controls.Add(Me.TB_TestFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "F_FD"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "File-Name and Description of test"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TB_TestFile As System.Windows.Forms.TextBox
    Friend WithEvents B_FileName As System.Windows.Forms.Button
    Friend WithEvents B_Start As System.Windows.Forms.Button
    Friend WithEvents TB_Description As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents L_TestPath As System.Windows.Forms.Label
    Friend WithEvents B_SM As System.Windows.Forms.Button
    Friend WithEvents CB_SM As System.Windows.Forms.ComboBox
    Friend WithEvents B_save_template As System.Windows.Forms.Button
    Friend WithEvents B_load_template As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

End Class
