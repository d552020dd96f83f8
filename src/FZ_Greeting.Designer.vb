<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FZ_Greeting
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
        Me.L_Name = New System.Windows.Forms.Label()
        Me.L_Version = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'L_Name
        '
        Me.L_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold)
        Me.L_Name.Location = New System.Drawing.Point(12, 30)
        Me.L_Name.Name = "L_Name"
        Me.L_Name.Size = New System.Drawing.Size(376, 40)
        Me.L_Name.TabIndex = 0
        Me.L_Name.Text = "LAB - Burst-Test"
        Me.L_Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L_Version
        '
        Me.L_Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.L_Version.Location = New System.Drawing.Point(12, 90)
        Me.L_Version.Name = "L_Version"
        Me.L_Version.Size = New System.Drawing.Size(376, 23)
        Me.L_Version.TabIndex = 1
        Me.L_Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FZ_Greeting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(400, 150)
        Me.Controls.Add(Me.L_Version)
        Me.Controls.Add(Me.L_Name)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FZ_Greeting"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LAB - Burst-Test"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents L_Name As System.Windows.Forms.Label
    Friend WithEvents L_Version As System.Windows.Forms.Label
End Class
