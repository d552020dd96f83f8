<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_SM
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
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.TB_Name = New System.Windows.Forms.TextBox()
        Me.TB_Bsize = New System.Windows.Forms.TextBox()
        Me.TB_MinP = New System.Windows.Forms.TextBox()
        Me.TB_MinV = New System.Windows.Forms.TextBox()
        Me.TB_Ssize = New System.Windows.Forms.TextBox()
        Me.TB_MaxF = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.B_Edit = New System.Windows.Forms.Button()
        Me.B_Add = New System.Windows.Forms.Button()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1FlexGrid1.Location = New System.Drawing.Point(12, 12)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Size = New System.Drawing.Size(656, 180)
        Me.C1FlexGrid1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Name"
        '
        'TB_Name
        '
        Me.TB_Name.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TB_Name.Location = New System.Drawing.Point(12, 216)
        Me.TB_Name.Name = "TB_Name"
        Me.TB_Name.ReadOnly = True
        Me.TB_Name.Size = New System.Drawing.Size(190, 20)
        Me.TB_Name.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(208, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Lot size"
        '
        'TB_Bsize
        '
        Me.TB_Bsize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TB_Bsize.Location = New System.Drawing.Point(208, 216)
        Me.TB_Bsize.Name = "TB_Bsize"
        Me.TB_Bsize.ReadOnly = True
        Me.TB_Bsize.Size = New System.Drawing.Size(80, 20)
        Me.TB_Bsize.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(294, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Min. kPa"
        '
        'TB_MinP
        '
        Me.TB_MinP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TB_MinP.Location = New System.Drawing.Point(294, 216)
        Me.TB_MinP.Name = "TB_MinP"
        Me.TB_MinP.ReadOnly = True
        Me.TB_MinP.Size = New System.Drawing.Size(80, 20)
        Me.TB_MinP.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(380, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Min. liter"
        '
        'TB_MinV
        '
        Me.TB_MinV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TB_MinV.Location = New System.Drawing.Point(380, 216)
        Me.TB_MinV.Name = "TB_MinV"
        Me.TB_MinV.ReadOnly = True
        Me.TB_MinV.Size = New System.Drawing.Size(80, 20)
        Me.TB_MinV.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(466, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Tests needed"
        '
        'TB_Ssize
        '
        Me.TB_Ssize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TB_Ssize.Location = New System.Drawing.Point(466, 216)
        Me.TB_Ssize.Name = "TB_Ssize"
        Me.TB_Ssize.ReadOnly = True
        Me.TB_Ssize.Size = New System.Drawing.Size(80, 20)
        Me.TB_Ssize.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(552, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Fails accepted"
        '
        'TB_MaxF
        '
        Me.TB_MaxF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TB_MaxF.Location = New System.Drawing.Point(552, 216)
        Me.TB_MaxF.Name = "TB_MaxF"
        Me.TB_MaxF.ReadOnly = True
        Me.TB_MaxF.Size = New System.Drawing.Size(80, 20)
        Me.TB_MaxF.TabIndex = 6
        '
        'B_Edit
        '
        Me.B_Edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.B_Edit.Location = New System.Drawing.Point(12, 245)
        Me.B_Edit.Name = "B_Edit"
        Me.B_Edit.Size = New System.Drawing.Size(190, 23)
        Me.B_Edit.TabIndex = 7
        Me.B_Edit.Text = "Edit"
        Me.B_Edit.UseVisualStyleBackColor = True
        '
        'B_Add
        '
        Me.B_Add.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.B_Add.Enabled = False
        Me.B_Add.Location = New System.Drawing.Point(208, 245)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(166, 23)
        Me.B_Add.TabIndex = 8
        Me.B_Add.Text = "Add as new standard"
        Me.B_Add.UseVisualStyleBackColor = True
        '
        'F_SM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(680, 280)
        Me.Controls.Add(Me.B_Add)
        Me.Controls.Add(Me.B_Edit)
        Me.Controls.Add(Me.TB_MaxF)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TB_Ssize)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TB_MinV)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TB_MinP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TB_Bsize)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TB_Name)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.C1FlexGrid1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "F_SM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Standard-Manager"
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents TB_Name As System.Windows.Forms.TextBox
    Friend WithEvents TB_Bsize As System.Windows.Forms.TextBox
    Friend WithEvents TB_MinP As System.Windows.Forms.TextBox
    Friend WithEvents TB_MinV As System.Windows.Forms.TextBox
    Friend WithEvents TB_Ssize As System.Windows.Forms.TextBox
    Friend WithEvents TB_MaxF As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents B_Edit As System.Windows.Forms.Button
    Friend WithEvents B_Add As System.Windows.Forms.Button

End Class
