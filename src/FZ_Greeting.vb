Public Class FZ_Greeting
    ' Runs on the splash thread: only the assembly's own data, no other form.
    Private Sub FZ_Greeting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        L_Version.Text = "Version: " & Mid(My.Application.Info.AssemblyName, 10)
    End Sub
End Class
