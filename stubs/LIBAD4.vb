' Stand-in for the BMC AD-converter card and its libad4 driver, which can't be had here.
' It plays a simulated card: ad_open and ad_close answer with a handle; ad_analog_in reads the
' voltages of the 16 channels from a table the user gives in the environment variable
' LIBAD4_TABLE (a text file, one row of up to 16 voltages per scan of the channels, separated by
' blanks, tabs or ";", "." as decimal point). Each new scan (a channel number lower than the one
' read before) takes the next row; after the last row that row is held. A channel without a
' value reads 0 V. A table written anew (a newer file time) is played from its first row again.
Imports System.Globalization

Namespace LIBAD4
    Public Module LIBAD
        Public errno As Integer = 0
        Private ReadOnly OpenHandles As New List(Of Integer)
        Private NextHandle As Integer = 1
        Private Rows As New List(Of Single())
        Private TableTime As Date
        Private RowNr As Integer = 0
        Private LastChannel As Integer = 0

        Public Function ad_open(ByVal name As String) As Integer
            LoadTable()
            errno = 0
            OpenHandles.Add(NextHandle)
            NextHandle += 1
            Return OpenHandles(OpenHandles.Count - 1)
        End Function

        Public Function ad_close(ByVal handle As Integer) As Integer
            OpenHandles.Remove(handle)
            Return 0
        End Function

        ' Returns 0 on success; a handle that is not open gives an error number.
        Public Function ad_analog_in(ByVal handle As Integer, ByVal channel As Integer, ByVal range As Integer, ByRef volt As Single) As Integer
            If Not OpenHandles.Contains(handle) Then
                errno = 9
                Return errno
            End If
            If channel < LastChannel Then
                Dim table As String = TableFile()
                If table <> "" AndAlso IO.File.GetLastWriteTime(table) <> TableTime Then
                    LoadTable()
                ElseIf RowNr < Rows.Count - 1 Then
                    RowNr += 1
                End If
            End If
            LastChannel = channel
            volt = If(Rows.Count > 0 AndAlso channel >= 1 AndAlso channel <= 16, Rows(RowNr)(channel), 0)
            Return 0
        End Function

        Private Function TableFile() As String
            Dim table As String = Environment.GetEnvironmentVariable("LIBAD4_TABLE")
            Return If(Not String.IsNullOrEmpty(table) AndAlso IO.File.Exists(table), table, "")
        End Function

        Private Sub LoadTable()
            Rows = New List(Of Single())
            RowNr = 0
            LastChannel = 0
            Dim table As String = TableFile()
            If table = "" Then Return
            TableTime = IO.File.GetLastWriteTime(table)
            For Each line As String In IO.File.ReadAllLines(table)
                Dim parts() As String = line.Split(New Char() {" "c, ChrW(9), ";"c}, StringSplitOptions.RemoveEmptyEntries)
                If parts.Length = 0 Then Continue For
                Dim row(16) As Single
                For c As Integer = 1 To Math.Min(16, parts.Length)
                    Single.TryParse(parts(c - 1), NumberStyles.Float, CultureInfo.InvariantCulture, row(c))
                Next
                Rows.Add(row)
            Next
        End Sub
    End Module
End Namespace
