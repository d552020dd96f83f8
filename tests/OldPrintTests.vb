''' <summary>
''' The old-style print of the single results (F_ PrintDocument1, PrintTyp 1, as File > "View-Print
''' Single Results (old)"): it asks for a further page until the last result is drawn and counts the
''' pages in PageNB. Needs the installed printer (see README).
''' </summary>
Public Class OldPrintTests

    Public Sub New()
        TestEnv.Init()
    End Sub

    ' Pages of the old-style preview of that many single results.
    Private Shared Function PreviewPages(ByVal results As Integer) As Integer
        Dim d As New List(Of String) From {"[Data]"}
        For i As Integer = 1 To results
            d.Add("2024-05-01;10:00:00;1.50;30.00;-;1")
        Next
        Assert.False(My.Forms.F_TE.SektData2Result(d.ToArray()))
        PageNB = 1
        PrintTyp = 1
        Dim pc As New Printing.PreviewPrintController
        My.Forms.F_.PrintDocument1.PrintController = pc
        My.Forms.F_.PrintDocument1.Print()
        Return pc.GetPreviewPageInfo().Length
    End Function

    <Fact>
    Public Sub SingleResults_GoOnOverPages_CountedInPageNB()
        Assert.Equal(1, PreviewPages(3))
        Assert.Equal(1, PageNB)
        Dim pages As Integer = PreviewPages(1200)
        Assert.True(pages > 2)
        Assert.Equal(pages, PageNB)
    End Sub

End Class
