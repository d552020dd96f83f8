Imports C1.C1Report, System.Drawing, System.IO, System.Drawing.Printing, C1.Win.C1FlexGrid, System.Reflection, C1.Win.C1Chart, System.Drawing.Drawing2D
Public Class F_PV_Mea_Strg

#Region "Globale Variable"
    ''' <summary>
    ''' Stays False until the form is first shown, so change events raised while the controls are
    ''' being filled do not reflow the print document on F_PV_Mea.
    ''' </summary>
    Public fertig As Boolean = False
#End Region


#Region "Form Allgemein"

    Private Sub F_VPE_Strg_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        fertig = True
    End Sub

#End Region

#Region "Meas_Text Auswahl Treiben"


    ''' <summary>
    ''' All the layout options share this handler, so any change re-lays out the preview document,
    ''' but only after the form has been shown.
    ''' </summary>
    Private Sub Choice_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_1Head.CheckedChanged, CB_1Desc.CheckedChanged, CB_1Stat.CheckedChanged, CB_Histo.CheckedChanged, CB_BaCol.CheckedChanged, CB_SinRe.CheckedChanged, TB_HistoHeight.TextChanged, CB_SrNPa.CheckedChanged, CB_HiNPa.CheckedChanged, CB_EHSta.CheckedChanged
        If fertig Then F_PV_Mea.C1PrintDocument1.Reflow()
    End Sub

    ''' <summary>
    ''' Shows the print button only when the current index is licensed. Otherwise it hides the
    ''' button and tells the user where the license file belongs.
    ''' </summary>
    Public Sub LI_DemoNote()
        If LI_License(LI_AktIndex) Then
            F_PV_Mea.C1PrintPreviewControl1.ToolBars.File.Print.Visible = True
            Exit Sub
        End If
        F_PV_Mea.C1PrintPreviewControl1.ToolBars.File.Print.Visible = False
        MsgBox("If you will get a print button, you need to place the" & vbCrLf & _
               "corresponding license file:   'Lab-Ident Anyname.txt'" & vbCrLf & _
               "to your header File:               'Lab-Ident Anyname.rtf'" & vbCrLf & _
               "to the folder:              " & OthersPath & vbCrLf & _
               "or ask your dealer to create it.", , _
               "Demo Modus for:   " & LabIdentFileName(LI_Names(LI_AktIndex)))
    End Sub

#End Region

#Region "Choose Ident-Name, License"
    Private Sub CoB_IdentNames_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoB_IdentNames.TextChanged, CoB_IdentNames.SelectedIndexChanged
        ' Before the form is shown, any text change is replaced with the current name and the
        ' search is skipped, but the status label is still refreshed at ende.
        If Not fertig Then
            CoB_IdentNames.Text = LabIdentFileName(LI_Names(LI_AktIndex))
            GoTo ende
        End If
        Dim i As Short
        ' Compares the text with each display name. If nothing matches, LI_AktIndex keeps its
        ' previous value.
        For i = 0 To LI_Names.Length - 1
            If CoB_IdentNames.Text = LabIdentFileName(LI_Names(i)) Then
                LI_AktIndex = i : CoB_IdentNames.Text = LabIdentFileName(LI_Names(i))
                Exit For
            End If
        Next
        LI_DemoNote()
        F_PV_Mea.C1PrintDocument1.Reflow()
ende:
        LI_ShowStatusInForm()
    End Sub

    ''' <summary>
    ''' For an unlicensed name, the tooltip tells a missing file apart from one that exists but
    ''' fails LI_License. The file name is a relative path.
    ''' </summary>
    Public Sub LI_ShowStatusInForm()
        If LI_License(LI_AktIndex) Then
            L_Licensed.Text = "Licensed"
            L_Licensed.ForeColor = Drawing.Color.Green
            C1SuperTooltip1.SetToolTip(L_Licensed, "License-File: " & LI_Names(LI_AktIndex) & ".txt")
        Else
            L_Licensed.Text = "Not Licensed. Demo!"
            L_Licensed.ForeColor = Drawing.Color.Red
            If System.IO.File.Exists(LI_Names(LI_AktIndex) & ".txt") Then
                C1SuperTooltip1.SetToolTip(L_Licensed, "Invalid License-File: " & LI_Names(LI_AktIndex) & ".txt")
            Else
                C1SuperTooltip1.SetToolTip(L_Licensed, "No License-File: " & LI_Names(LI_AktIndex) & ".txt")
            End If
        End If
    End Sub


    Public Sub FillMeaComboBox()
        CoB_IdentNames.Items.Clear()
        Dim i As Short
        For i = 0 To LI_Names.Length - 1
            CoB_IdentNames.Items.Add(LabIdentFileName(LI_Names(i)))
        Next
        ' Setting Text raises TextChanged. Before fertig is set, that handler only restores this
        ' text and refreshes the status.
        CoB_IdentNames.Text = LabIdentFileName(LI_Names(LI_AktIndex))
        C1SuperTooltip1.SetToolTip(CoB_IdentNames, LI_Names(LI_AktIndex) & ".rtf")

    End Sub
#End Region

End Class
