''' <summary>
''' Fills TB_Info with ProgrammVersion, a blank line and a fixed what's-new note when loaded.
''' </summary>
Public Class FZ_WN
    Private Sub FZ_WN_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TB_Info.Text = ProgrammVersion & vbCrLf & vbCrLf _
            & "What's new in this version:" & vbCrLf _
            & "- No notes for this version yet."
    End Sub
End Class
