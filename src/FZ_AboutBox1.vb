''' <summary>
''' Shows VersString after "Version: " in L_Version when the box loads.
''' </summary>
Public Class FZ_AboutBox1
    Private Sub FZ_AboutBox1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        L_Version.Text = "Version: " & VersString
    End Sub
End Class
