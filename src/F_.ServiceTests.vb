' Diagnostic menu handlers for the form, each writing its results through T.Z. They check the
' evaluation order of And, report the sizes of F_TE's result array, toggle two helper windows,
' print number-formatting samples under a ruler line, and pull an executable path out of a
' Start-menu shortcut file.
Partial Public Class F_
    Inherits Form

    Private Sub OrdertestToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OrdertestToolStripMenuItem.Click
        ' VB's And does not short-circuit, so F1, F2 and F3 all log before the combined False is
        ' known; AndAlso would stop after F1.
        If F1(False) And F2(True) And F3(True) Then
            T.Z("VerknüpfungsErgebnis: True")
        Else
            T.Z("VerknüpfungsErgebnis: False")
        End If
    End Sub
    ''' <summary>
    ''' No return type is declared, so the Boolean comes back as Object.
    ''' </summary>
    Public Function F1(LogicalValue As Boolean)
        T.Z("F1: " & LogicalValue)
        Return LogicalValue
    End Function
    Public Function F2(LogicalValue As Boolean)
        T.Z("F2: " & LogicalValue)
        Return LogicalValue
    End Function
    Public Function F3(LogicalValue As Boolean)
        T.Z("F3: " & LogicalValue)
        Return LogicalValue
    End Function
    Private Sub AResArrayToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AResArrayToolStripMenuItem.Click
        T.Z("lResAnz: " & F_TE.iResAnz)
        T.Z("aRes.length: " & F_TE.aRes.Length)
    End Sub
    Private Sub ProzessorAuslastungToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ProzessorAuslastungToolStripMenuItem.Click
        If FZ_Performance.Visible Then
            FZ_Performance.Close()
        Else
            FZ_Performance.Show()
        End If
    End Sub
    Private Sub Zahl2StringToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Zahl2StringToolStripMenuItem.Click
        ' Each block prints a ruler, then one value at widths 9 down to 3, so xbStr's output at
        ' narrow widths can be checked against the ruler columns.
        T.Z(Lineal(1, 7, 5))
        T.Z(xbStr(123.456F, 9, 2))
        T.Z(xbStr(123.456F, 8, 2))
        T.Z(xbStr(123.456F, 7, 2))
        T.Z(xbStr(123.456F, 6, 2))
        T.Z(xbStr(123.456F, 5, 2))
        T.Z(xbStr(123.456F, 4, 2))
        T.Z(xbStr(123.456F, 3, 2))

        T.Z(Lineal(1, 7, 5))
        T.Z(xbStr(123.456F, 9, 3))
        T.Z(xbStr(123.456F, 8, 3))
        T.Z(xbStr(123.456F, 7, 3))
        T.Z(xbStr(123.456F, 6, 3))
        T.Z(xbStr(123.456F, 5, 3))
        T.Z(xbStr(123.456F, 4, 3))
        T.Z(xbStr(123.456F, 3, 3))

        T.Z(Lineal(1, 7, 5))
        T.Z(xbStr(0.456F, 9, 4))
        T.Z(xbStr(0.456F, 8, 4))
        T.Z(xbStr(0.456F, 7, 4))
        T.Z(xbStr(0.456F, 6, 4))
        T.Z(xbStr(0.456F, 5, 4))
        T.Z(xbStr(0.456F, 4, 4))
        T.Z(xbStr(0.456F, 3, 4))
    End Sub
    Private Sub InputMonitorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InputMonitorToolStripMenuItem.Click
        F_Check_IM.Visible = Not F_Check_IM.Visible
    End Sub
    Private Sub ZielEinesLinkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZielEinesLinkToolStripMenuItem.Click
        ' SpecialFolder.Programs is the current user's Start-menu Programs folder.
        Dim LinkdateiString As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Programs), "LAB-WT04-250208 (64Bit).lnk")
        If Not My.Computer.FileSystem.FileExists(LinkdateiString) Then
            T.Z("Linkdatei nicht gefunden: " & LinkdateiString)
            Exit Sub
        End If
        ' The binary .lnk is read as text; the path starts 3 characters after the first "OS" and
        ' ends at the first ".exe", matched case-insensitively. If "OS" is absent, IndexOf gives
        ' -1, so the substring starts at index 2.
        Dim LinkString As String = CStr(My.Computer.FileSystem.ReadAllText(LinkdateiString))
        LinkString = LinkString.Substring(LinkString.IndexOf("OS") + 3)
        LinkString = LinkString.Substring(0, LinkString.ToLower.IndexOf(".exe") + 4)
        T.Z(LinkString)
    End Sub
End Class
