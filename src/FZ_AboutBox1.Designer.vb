<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FZ_AboutBox1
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
        Me.B_OK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'L_Name
        '
        Me.L_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.L_Name.Location = New System.Drawing.Point(12, 15)
        Me.L_Name.Name = "L_Name"
        Me.L_Name.Size = New System.Drawing.Size(376, 30)
        Me.L_Name.TabIndex = 0
        Me.L_Name.Text = "LAB - Burst-Test"
        '
        'L_Version
        '
        Me.L_Version.Location = New System.Drawing.Point(12, 55)
        Me.L_Version.Name = "L_Version"
        Me.L_Version.Size = New System.Drawing.Size(376, 40)
        Me.L_Version.TabIndex = 1
        '
        'B_OK
        '
        Me.B_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.B_OK.Location = New System.Drawing.Point(313, 105)
        Me.B_OK.Name = "B_OK"
        Me.B_OK.Size = New System.Drawing.Size(75, 23)
        Me.B_OK.TabIndex = 2
        Me.B_OK.Text = "OK"
        Me.B_OK.UseVisualStyleBackColor = True
        '
        'FZ_AboutBox1
        '
        Me.AcceptButton = Me.B_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.B_OK
        Me.ClientSize = New System.Drawing.Size(400, 140)
        Me.Controls.Add(Me.B_OK)
        Me.Controls.Add(Me.L_Version)
        Me.Controls.Add(Me.L_Name)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FZ_AboutBox1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents L_Name As System.Windows.Forms.Label
    Friend WithEvents L_Version As System.Windows.Forms.Label
    Friend WithEvents B_OK As System.Windows.Forms.Button
End Class
