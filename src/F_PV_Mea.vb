Imports C1.C1Preview
Public Class F_PV_Mea

    ''' <summary>
    ''' Shows the test report with its options panel: Modus "H" histogram, "S" single results,
    ''' "HS" both, "HD" the company header alone.
    ''' </summary>
    Public Sub F_Show(ByVal Modus As String)
        With F_PV_Mea_Strg
            ' While fertig is False the panel's change handlers leave the document alone.
            .fertig = False
            .CB_1Head.Checked = True
            .CB_1Desc.Checked = (Modus <> "HD")
            .CB_1Stat.Checked = (Modus <> "HD")
            If Modus = "HD" Then .CB_EHSta.Checked = False
            .CB_Histo.Checked = (Modus = "H" Or Modus = "HS")
            .CB_SinRe.Checked = (Modus = "S" Or Modus = "HS")
            .FillMeaComboBox()
            .LI_ShowStatusInForm()
            .LI_DemoNote()
        End With

        If Not Visible Then
            Dim WA As Rectangle = Screen.PrimaryScreen.WorkingArea
            Size = New Size(Math.Min(800, WA.Width - F_PV_Mea_Strg.Width - 30), WA.Height)
            Location = New Point(WA.Left + 30, WA.Top)
        End If
        Show()
        ' Das Options-Panel rechts neben der Vorschau
        F_PV_Mea_Strg.Location = New Point(Right, Top)
        F_PV_Mea_Strg.Show()
        F_PV_Mea_Strg.fertig = True

        C1PrintDocument1.Reflow()
        Activate()
    End Sub

    ''' <summary>
    ''' Raised by each Reflow: adds the blocks the panel's check boxes choose, in the panel's order.
    ''' </summary>
    Private Sub C1PrintDocument1_BuildDocument(ByVal sender As Object, ByVal e As EventArgs) Handles C1PrintDocument1.BuildDocument
        With F_PV_Mea_Strg
            Dim BC As Boolean = .CB_BaCol.Checked
            If .CB_1Head.Checked Then DruckeFirmenkopf(C1PrintDocument1, BC, LI_Header(LI_AktIndex))
            If .CB_1Desc.Checked Then DruckeTestBeschr(C1PrintDocument1, BC)
            If .CB_1Stat.Checked Then DruckeTestStatis(C1PrintDocument1, BC)
            If .CB_EHSta.Checked Then DruckeEHeadCompare(C1PrintDocument1, BC)
            ' Height in mm, at most what fits on a page.
            If .CB_Histo.Checked Then DruckeHistogramm(C1PrintDocument1, BC, .CB_HiNPa.Checked, CShort(Math.Max(0, Math.Min(Val(.TB_HistoHeight.Text), 270))))
            If .CB_SinRe.Checked Then DruckeSinResults(C1PrintDocument1, BC, .CB_SrNPa.Checked)
        End With
    End Sub

    Private Sub F_PV_Mea_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        F_PV_Mea_Strg.Hide()
    End Sub

End Class
