''' <summary>
''' Records the raw input data (LogInpData): comment lines "//...", one hex line per tick. The file
''' is what FZ_PlayRecord plays back. Writes do nothing while no file is open.
''' </summary>
Public Class C_StreamWriter
    Private SW As IO.StreamWriter
    Public Running As Boolean = False
    Public Length As Long = 0

    Public Sub Open(ByVal Folder As String, ByVal FileName As String)
        Close()
        IO.Directory.CreateDirectory(Folder)
        SW = New IO.StreamWriter(Folder & FileName, False)
        Length = 0
        Running = True
    End Sub

    Public Sub Close()
        If Running Then SW.Close()
        Running = False
    End Sub

    Public Sub WriteString(ByVal s As String)
        If Running Then
            SW.Write(s)
            SW.Flush()
            Length += SW.Encoding.GetByteCount(s)
        End If
    End Sub

    Public Sub WriteStringLine(ByVal s As String)
        WriteString(s & vbCrLf)
    End Sub

    ' Each line of the file, e.g. the calibration file as "//Cal: " lines.
    Public Sub WriteFile(ByVal Path As String, ByVal Prefix As String)
        For Each Line As String In IO.File.ReadAllLines(Path)
            WriteStringLine(Prefix & Line)
        Next
    End Sub

    ' The first n bytes as hex, two characters each.
    Public Sub WriteAByte(ByVal Bytes() As Byte, ByVal n As Integer)
        Dim s As New Text.StringBuilder
        For i As Integer = 0 To n - 1
            s.Append(Byte2Hex(Bytes(i)))
        Next
        WriteStringLine(s.ToString)
    End Sub
End Class
