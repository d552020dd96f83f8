' Stand-in for Windows Explorer: the program opens a folder with Process.Start("explorer.exe",
' folder). This prints the folder it was given and the files in it. The program's Windows paths
' are plain file names here, so files whose names begin with the folder's text count as its files.
Module Program
    Sub Main(ByVal args() As String)
        ' Mono splits a folder name at its spaces into several arguments.
        Dim folder As String = String.Join(" ", args)
        Console.WriteLine("Explorer: " & folder)
        Dim files As New List(Of String)
        If IO.Directory.Exists(folder) Then files.AddRange(IO.Directory.GetFileSystemEntries(folder))
        For Each f As String In IO.Directory.GetFileSystemEntries(".")
            Dim name As String = IO.Path.GetFileName(f)
            If folder <> "" AndAlso name.StartsWith(folder) AndAlso name <> folder Then files.Add(name)
        Next
        For Each f As String In files
            Console.WriteLine("  " & f)
        Next
        Console.WriteLine(files.Count & " entries")
    End Sub
End Module
