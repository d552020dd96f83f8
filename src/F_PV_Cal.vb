Imports C1.C1Preview
Public Class F_PV_Cal

    ''' <summary>
    ''' Shows the calibration sheet of the saved calibration file. Printing follows the licence of
    ''' the chosen company header, as for the test report.
    ''' </summary>
    Public Sub F_Show()
        C1PrintPreviewControl1.ToolBars.File.Print.Visible = LI_License(LI_AktIndex)
        If Not Visible Then
            Dim WA As Rectangle = Screen.PrimaryScreen.WorkingArea
            Size = New Size(Math.Min(800, WA.Width - 30), WA.Height)
            Location = New Point(WA.Left + 30, WA.Top)
        End If
        Show()
        C1PrintDocument1.Reflow()
        Activate()
    End Sub

    Private Sub C1PrintDocument1_BuildDocument(ByVal sender As Object, ByVal e As EventArgs) Handles C1PrintDocument1.BuildDocument
        DruckeFirmenkopf(C1PrintDocument1, False, LI_Header(LI_AktIndex))
        DruckeCal(C1PrintDocument1, False)
    End Sub

End Class
