<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_IO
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
        Me.L_0 = New System.Windows.Forms.Label()
        Me.L_7 = New System.Windows.Forms.Label()
        Me.L_6 = New System.Windows.Forms.Label()
        Me.L_5 = New System.Windows.Forms.Label()
        Me.L_4 = New System.Windows.Forms.Label()
        Me.L_3 = New System.Windows.Forms.Label()
        Me.L_2 = New System.Windows.Forms.Label()
        Me.L_1 = New System.Windows.Forms.Label()
        Me.TB_0 = New System.Windows.Forms.TextBox()
        Me.TB_1 = New System.Windows.Forms.TextBox()
        Me.TB_2 = New System.Windows.Forms.TextBox()
        Me.TB_3 = New System.Windows.Forms.TextBox()
        Me.TB_4 = New System.Windows.Forms.TextBox()
        Me.TB_5 = New System.Windows.Forms.TextBox()
        Me.TB_6 = New System.Windows.Forms.TextBox()
        Me.TB_7 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'L_0
        '
        Me.L_0.AutoSize = True
        Me.L_0.Location = New System.Drawing.Point(108, 5)
        Me.L_0.Name = "L_0"
        Me.L_0.Size = New System.Drawing.Size(25, 13)
        Me.L_0.TabIndex = 164
        Me.L_0.Text = "L_0"
        '
        'L_7
        '
        Me.L_7.AutoSize = True
        Me.L_7.Location = New System.Drawing.Point(108, 145)
        Me.L_7.Name = "L_7"
        Me.L_7.Size = New System.Drawing.Size(25, 13)
        Me.L_7.TabIndex = 159
        Me.L_7.Text = "L_7"
        '
        'L_6
        '
        Me.L_6.AutoSize = True
        Me.L_6.Location = New System.Drawing.Point(108, 125)
        Me.L_6.Name = "L_6"
        Me.L_6.Size = New System.Drawing.Size(25, 13)
        Me.L_6.TabIndex = 158
        Me.L_6.Text = "L_6"
        '
        'L_5
        '
        Me.L_5.AutoSize = True
        Me.L_5.Location = New System.Drawing.Point(108, 105)
        Me.L_5.Name = "L_5"
        Me.L_5.Size = New System.Drawing.Size(25, 13)
        Me.L_5.TabIndex = 157
        Me.L_5.Text = "L_5"
        '
        'L_4
        '
        Me.L_4.AutoSize = True
        Me.L_4.Location = New System.Drawing.Point(108, 85)
        Me.L_4.Name = "L_4"
        Me.L_4.Size = New System.Drawing.Size(25, 13)
        Me.L_4.TabIndex = 156
        Me.L_4.Text = "L_4"
        '
        'L_3
        '
        Me.L_3.AutoSize = True
        Me.L_3.Location = New System.Drawing.Point(108, 65)
        Me.L_3.Name = "L_3"
        Me.L_3.Size = New System.Drawing.Size(25, 13)
        Me.L_3.TabIndex = 155
        Me.L_3.Text = "L_3"
        '
        'L_2
        '
        Me.L_2.AutoSize = True
        Me.L_2.Location = New System.Drawing.Point(108, 45)
        Me.L_2.Name = "L_2"
        Me.L_2.Size = New System.Drawing.Size(25, 13)
        Me.L_2.TabIndex = 154
        Me.L_2.Text = "L_2"
        '
        'L_1
        '
        Me.L_1.AutoSize = True
        Me.L_1.Location = New System.Drawing.Point(108, 25)
        Me.L_1.Name = "L_1"
        Me.L_1.Size = New System.Drawing.Size(25, 13)
        Me.L_1.TabIndex = 153
        Me.L_1.Text = "L_1"
        '
        'TB_0
        '
        Me.TB_0.Location = New System.Drawing.Point(2, 2)
        Me.TB_0.Name = "TB_0"
        Me.TB_0.Size = New System.Drawing.Size(100, 20)
        Me.TB_0.TabIndex = 165
        '
        'TB_1
        '
        Me.TB_1.Location = New System.Drawing.Point(2, 22)
        Me.TB_1.Name = "TB_1"
        Me.TB_1.Size = New System.Drawing.Size(100, 20)
        Me.TB_1.TabIndex = 166
        '
        'TB_2
        '
        Me.TB_2.Location = New System.Drawing.Point(2, 42)
        Me.TB_2.Name = "TB_2"
        Me.TB_2.Size = New System.Drawing.Size(100, 20)
        Me.TB_2.TabIndex = 167
        '
        'TB_3
        '
        Me.TB_3.Location = New System.Drawing.Point(2, 62)
        Me.TB_3.Name = "TB_3"
        Me.TB_3.Size = New System.Drawing.Size(100, 20)
        Me.TB_3.TabIndex = 168
        '
        'TB_4
        '
        Me.TB_4.Location = New System.Drawing.Point(2, 82)
        Me.TB_4.Name = "TB_4"
        Me.TB_4.Size = New System.Drawing.Size(100, 20)
        Me.TB_4.TabIndex = 169
        '
        'TB_5
        '
        Me.TB_5.Location = New System.Drawing.Point(2, 102)
        Me.TB_5.Name = "TB_5"
        Me.TB_5.Size = New System.Drawing.Size(100, 20)
        Me.TB_5.TabIndex = 170
        '
        'TB_6
        '
        Me.TB_6.Location = New System.Drawing.Point(2, 122)
        Me.TB_6.Name = "TB_6"
        Me.TB_6.Size = New System.Drawing.Size(100, 20)
        Me.TB_6.TabIndex = 171
        '
        'TB_7
        '
        Me.TB_7.Location = New System.Drawing.Point(2, 142)
        Me.TB_7.Name = "TB_7"
        Me.TB_7.Size = New System.Drawing.Size(100, 20)
        Me.TB_7.TabIndex = 172
        '
        'IO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 163)
        Me.Controls.Add(Me.TB_7)
        Me.Controls.Add(Me.TB_6)
        Me.Controls.Add(Me.TB_5)
        Me.Controls.Add(Me.TB_4)
        Me.Controls.Add(Me.TB_3)
        Me.Controls.Add(Me.TB_2)
        Me.Controls.Add(Me.TB_1)
        Me.Controls.Add(Me.TB_0)
        Me.Controls.Add(Me.L_0)
        Me.Controls.Add(Me.L_7)
        Me.Controls.Add(Me.L_6)
        Me.Controls.Add(Me.L_5)
        Me.Controls.Add(Me.L_4)
        Me.Controls.Add(Me.L_3)
        Me.Controls.Add(Me.L_2)
        Me.Controls.Add(Me.L_1)
        Me.Name = "IO"
        Me.Text = "Trace   Input / Output"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents L_0 As System.Windows.Forms.Label
    Friend WithEvents L_7 As System.Windows.Forms.Label
    Friend WithEvents L_6 As System.Windows.Forms.Label
    Friend WithEvents L_5 As System.Windows.Forms.Label
    Friend WithEvents L_4 As System.Windows.Forms.Label
    Friend WithEvents L_3 As System.Windows.Forms.Label
    Friend WithEvents L_2 As System.Windows.Forms.Label
    Friend WithEvents L_1 As System.Windows.Forms.Label
    Friend WithEvents TB_0 As System.Windows.Forms.TextBox
    Friend WithEvents TB_1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_6 As System.Windows.Forms.TextBox
    Friend WithEvents TB_7 As System.Windows.Forms.TextBox
End Class
