<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Login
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
        Me.L_ForWhat = New System.Windows.Forms.Label()
        Me.L_request = New System.Windows.Forms.Label()
        Me.TB_PassWord = New System.Windows.Forms.TextBox()
        Me.B_cancel = New System.Windows.Forms.Button()
        Me.B_Go = New System.Windows.Forms.Button()
        Me.L_Hinweis = New System.Windows.Forms.Label()
        Me.C1XLBook1 = New C1.C1Excel.C1XLBook()
        Me.SuspendLayout()
        '
        'L_ForWhat
        '
        Me.L_ForWhat.Location = New System.Drawing.Point(12, 14)
        Me.L_ForWhat.Name = "L_ForWhat"
        Me.L_ForWhat.Size = New System.Drawing.Size(192, 13)
        Me.L_ForWhat.TabIndex = 5
        Me.L_ForWhat.Text = "Level #"
        '
        'L_request
        '
        Me.L_request.Location = New System.Drawing.Point(12, 54)
        Me.L_request.Name = "L_request"
        Me.L_request.Size = New System.Drawing.Size(192, 13)
        Me.L_request.TabIndex = 6
        Me.L_request.Text = "Key in your password:"
        '
        'TB_PassWord
        '
        Me.TB_PassWord.Location = New System.Drawing.Point(12, 74)
        Me.TB_PassWord.Name = "TB_PassWord"
        Me.TB_PassWord.Size = New System.Drawing.Size(192, 20)
        Me.TB_PassWord.TabIndex = 1
        Me.TB_PassWord.UseSystemPasswordChar = True
        '
        'B_cancel
        '
        Me.B_cancel.Location = New System.Drawing.Point(12, 104)
        Me.B_cancel.Name = "B_cancel"
        Me.B_cancel.Size = New System.Drawing.Size(94, 23)
        Me.B_cancel.TabIndex = 3
        Me.B_cancel.Text = "cancel"
        Me.B_cancel.UseVisualStyleBackColor = True
        '
        'B_Go
        '
        Me.B_Go.Location = New System.Drawing.Point(110, 104)
        Me.B_Go.Name = "B_Go"
        Me.B_Go.Size = New System.Drawing.Size(94, 23)
        Me.B_Go.TabIndex = 2
        Me.B_Go.Text = "Go"
        Me.B_Go.UseVisualStyleBackColor = True
        '
        'L_Hinweis
        '
        Me.L_Hinweis.Location = New System.Drawing.Point(12, 134)
        Me.L_Hinweis.Name = "L_Hinweis"
        Me.L_Hinweis.Size = New System.Drawing.Size(192, 23)
        Me.L_Hinweis.TabIndex = 4
        Me.L_Hinweis.Text = "need help - ask supervisor"
        Me.L_Hinweis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F_Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(217, 161)
        Me.ControlBox = False
        Me.Controls.Add(Me.B_cancel)
        Me.Controls.Add(Me.B_Go)
        Me.Controls.Add(Me.L_Hinweis)
        Me.Controls.Add(Me.L_request)
        Me.Controls.Add(Me.L_ForWhat)
        Me.Controls.Add(Me.TB_PassWord)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(233, 200)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(233, 200)
        Me.Name = "F_Login"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Login-Level-"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
	Friend WithEvents TB_PassWord As System.Windows.Forms.TextBox
	Friend WithEvents L_ForWhat As System.Windows.Forms.Label
	Friend WithEvents L_request As System.Windows.Forms.Label
	Friend WithEvents L_Hinweis As System.Windows.Forms.Label
	Friend WithEvents B_Go As System.Windows.Forms.Button
	Friend WithEvents B_cancel As System.Windows.Forms.Button
	Friend WithEvents C1XLBook1 As C1.C1Excel.C1XLBook
End Class
