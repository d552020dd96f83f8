Imports System.Drawing.Printing

Public Class F_DT

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Start again at the first page, so a new preview always opens on page 1.
        index = 0
        Using PrintPreviewDialog1 As New PrintPreviewDialog()
            With PrintPreviewDialog1
                PrintDocument1.DocumentName = "Test"
                .Document = Me.PrintDocument1
                .ShowDialog()
            End With
        End Using
    End Sub

    ''' <summary>
    ''' One diameter per printed page, read in order by the page handler.
    ''' </summary>
    Dim Diameter() As Integer = {10, 15, 20}
    Dim index As Integer = 0

    Private Sub PrintDocument1_PrintPage_1(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        With e.Graphics
            ' From here on, coordinates are in millimetres, so the heading sits 30 mm from the
            ' top-left corner.
            .PageUnit = GraphicsUnit.Millimeter
            Using fnt As New Font("arial", 20)
                .DrawString(String.Format("Überschrift Seite {0}", (index) + 1), fnt, Brushes.Black, New Point(30, 30))
            End Using
            ' Scaling by ten turns 10 into a 100 mm circle on page 1 and 20 into a 200 mm circle
            ' on page 3.
            Dim Durchmesser = Diameter(index) * 10
            Dim rect As New Drawing.Rectangle(0, 0, Durchmesser, Durchmesser)
            .DrawEllipse(Pens.Black, rect)
            ' This is true for index 0 and 1 only, which yields exactly three pages, one for each
            ' entry in Diameter.
            e.HasMorePages = (index < 2)
            index += 1
        End With
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Each print pass, such as printing from the preview, starts at page 1 again.
        index = 0
    End Sub
End Class
