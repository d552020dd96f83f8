<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class B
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
        Me.TB_Ausgabe = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TB_Ausgabe
        '
        Me.TB_Ausgabe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB_Ausgabe.Location = New System.Drawing.Point(0, 0)
        Me.TB_Ausgabe.Multiline = True
        Me.TB_Ausgabe.Name = "TB_Ausgabe"
        Me.TB_Ausgabe.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TB_Ausgabe.Size = New System.Drawing.Size(632, 380)
        Me.TB_Ausgabe.TabIndex = 0
        '
        'B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 382)
        Me.Controls.Add(Me.TB_Ausgabe)
        Me.Name = "B"
        Me.Text = "Trace   b.z(String)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TB_Ausgabe As System.Windows.Forms.TextBox
End Class
