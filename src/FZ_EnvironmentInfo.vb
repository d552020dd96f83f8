''' <summary>
''' Rebuilds a text summary of machine, user, runtime, screen, culture, program version and
''' configured paths in TB_Info each time the form is shown.
''' </summary>
Public Class FZ_EnvironmentInfo
    Private Sub FZ_EnvironmentInfo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the form hides, so the summary is rebuilt only on
        ' showing, which picks up paths changed since the last show.
        If Not Visible Then Return
        ' When oINI is Nothing, the settings file line ends empty.
        TB_Info.Text = "Machine:          " & Environment.MachineName & vbCrLf _
            & "User:             " & Environment.UserName & vbCrLf _
            & "Operating system: " & Environment.OSVersion.ToString & vbCrLf _
            & "Runtime:          " & Environment.Version.ToString & vbCrLf _
            & "Screen:           " & My.Computer.Screen.Bounds.Width & " x " & My.Computer.Screen.Bounds.Height & vbCrLf _
            & "Culture:          " & Threading.Thread.CurrentThread.CurrentCulture.Name & vbCrLf _
            & "Program:          " & ProgrammVersion & vbCrLf _
            & "Program folder:   " & My.Application.Info.DirectoryPath & vbCrLf _
            & "CalibPath:        " & CalibPath & vbCrLf _
            & "TestPath:         " & TestPath & vbCrLf _
            & "TemplatePath:     " & TemplatePath & vbCrLf _
            & "LogPath:          " & LogPath & vbCrLf _
            & "OthersPath:       " & OthersPath & vbCrLf _
            & "Settings file:    " & If(oINI Is Nothing, "", oINI.FileName_bin)
    End Sub
End Class
