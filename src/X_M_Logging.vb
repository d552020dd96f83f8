''' <summary>
''' The user's actions of this session, one line each with date and time, kept in a log file
''' under LogPath (Service menu Logging: Show, Read/Show).
''' </summary>
Module X_M_Logging
    Private LogFile As String = ""
    Private LogLines As String = ""
    Private oTB1 As TB
    Private oTB2 As TB

    ' F_ Load calls this after LogPath exists; each session gets a file of its own.
    Public Sub LCreate()
        LogFile = LogPath & "Logging-" & Date.Now.ToString("yyyyMMdd-HHmmss") & ".txt"
        LogLines = ""
        LAdd("<Program Start> " & ProgrammVersion)
    End Sub

    Public Sub LAdd(ByVal Text As String)
        Dim Line As String = DateTimeNow2Str() & " " & Text & vbCrLf
        LogLines &= Line
        If LogFile <> "" Then IO.File.AppendAllText(LogFile, Line)
    End Sub

    Public Sub LShow()
        If oTB1 Is Nothing OrElse oTB1.IsDisposed Then oTB1 = New TB
        oTB1.Z(LogLines, 500, 500, 50, 50, True)
    End Sub

    Public Sub LReadShow()
        If oTB2 Is Nothing OrElse oTB2.IsDisposed Then oTB2 = New TB
        oTB2.Z(If(IO.File.Exists(LogFile), IO.File.ReadAllText(LogFile), "No log file: " & LogFile), 500, 500, 560, 50, True)
    End Sub
End Module
