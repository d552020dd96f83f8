<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class X_F_SysInfos
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TB_Info = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TB_Info
        '
        Me.TB_Info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TB_Info.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.TB_Info.Multiline = True
        Me.TB_Info.Name = "TB_Info"
        Me.TB_Info.ReadOnly = True
        Me.TB_Info.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TB_Info.TabIndex = 0
        Me.TB_Info.WordWrap = False
        '
        'X_F_SysInfos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(500, 300)
        Me.Controls.Add(Me.TB_Info)
        Me.Name = "X_F_SysInfos"
        Me.Text = "Culture Info"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TB_Info As System.Windows.Forms.TextBox
End Class
