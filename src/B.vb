' Shows the form and appends each text as a new line, prefixed with a three-digit counter that
' restarts whenever the form was hidden.
Partial Public Class B
    Private i As Integer = 0
    Public Sub z(ByVal Ausgabe As String)
        If Not Me.Visible Then i = 0
        Me.Visible = True
        TB_Ausgabe.Text &= i.ToString("000:") & Ausgabe & vbCrLf
        i += 1
    End Sub
End Class
