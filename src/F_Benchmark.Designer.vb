<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Bench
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
        Me.B_Start1 = New System.Windows.Forms.Button()
        Me.B_Start2 = New System.Windows.Forms.Button()
        Me.B_Start3 = New System.Windows.Forms.Button()
        Me.B_Start4 = New System.Windows.Forms.Button()
        Me.B_Start5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'B_Start1
        '
        Me.B_Start1.Location = New System.Drawing.Point(13, 13)
        Me.B_Start1.Name = "B_Start1"
        Me.B_Start1.Size = New System.Drawing.Size(75, 23)
        Me.B_Start1.TabIndex = 0
        Me.B_Start1.Text = "Start 1"
        Me.B_Start1.UseVisualStyleBackColor = True
        '
        'B_Start2
        '
        Me.B_Start2.Location = New System.Drawing.Point(12, 42)
        Me.B_Start2.Name = "B_Start2"
        Me.B_Start2.Size = New System.Drawing.Size(75, 23)
        Me.B_Start2.TabIndex = 1
        Me.B_Start2.Text = "Start 2"
        Me.B_Start2.UseVisualStyleBackColor = True
        '
        'B_Start3
        '
        Me.B_Start3.Location = New System.Drawing.Point(13, 71)
        Me.B_Start3.Name = "B_Start3"
        Me.B_Start3.Size = New System.Drawing.Size(75, 23)
        Me.B_Start3.TabIndex = 2
        Me.B_Start3.Text = "Start 3"
        Me.B_Start3.UseVisualStyleBackColor = True
        '
        'B_Start4
        '
        Me.B_Start4.Location = New System.Drawing.Point(12, 100)
        Me.B_Start4.Name = "B_Start4"
        Me.B_Start4.Size = New System.Drawing.Size(75, 23)
        Me.B_Start4.TabIndex = 3
        Me.B_Start4.Text = "Start 4"
        Me.B_Start4.UseVisualStyleBackColor = True
        '
        'B_Start5
        '
        Me.B_Start5.Location = New System.Drawing.Point(12, 129)
        Me.B_Start5.Name = "B_Start5"
        Me.B_Start5.Size = New System.Drawing.Size(75, 23)
        Me.B_Start5.TabIndex = 4
        Me.B_Start5.Text = "Start 5"
        Me.B_Start5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(111, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Label1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(111, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Label2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(111, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(111, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Label4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(111, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Label5"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(178, 160)
        Me.TextBox1.MaxLength = 3
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(30, 20)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.Text = "10"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 158)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(98, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Start/Stop Sende"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(111, 163)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Stück Wert"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(214, 160)
        Me.TextBox2.MaxLength = 3
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(30, 20)
        Me.TextBox2.TabIndex = 13
        Me.TextBox2.Text = "85"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'F_Benchmark
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(252, 194)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.B_Start5)
        Me.Controls.Add(Me.B_Start4)
        Me.Controls.Add(Me.B_Start3)
        Me.Controls.Add(Me.B_Start2)
        Me.Controls.Add(Me.B_Start1)
        Me.Name = "F_Benchmark"
        Me.Text = "Benchmark"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents B_Start1 As System.Windows.Forms.Button
    Friend WithEvents B_Start2 As System.Windows.Forms.Button
    Friend WithEvents B_Start3 As System.Windows.Forms.Button
    Friend WithEvents B_Start4 As System.Windows.Forms.Button
    Friend WithEvents B_Start5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
