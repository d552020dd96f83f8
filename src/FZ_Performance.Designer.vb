<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FZ_Performance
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
        Me.components = New System.ComponentModel.Container()
        Me.L_Tot = New System.Windows.Forms.Label()
        Me.L_Lab = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'L_Tot
        '
        Me.L_Tot.Location = New System.Drawing.Point(12, 12)
        Me.L_Tot.Name = "L_Tot"
        Me.L_Tot.Size = New System.Drawing.Size(260, 20)
        Me.L_Tot.TabIndex = 0
        '
        'L_Lab
        '
        Me.L_Lab.Location = New System.Drawing.Point(12, 40)
        Me.L_Lab.Name = "L_Lab"
        Me.L_Lab.Size = New System.Drawing.Size(260, 20)
        Me.L_Lab.TabIndex = 1
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'FZ_Performance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 72)
        Me.Controls.Add(Me.L_Lab)
        Me.Controls.Add(Me.L_Tot)
        Me.Name = "FZ_Performance"
        Me.Text = "Processor load"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents L_Tot As System.Windows.Forms.Label
    Friend WithEvents L_Lab As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
