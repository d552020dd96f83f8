Imports C1.C1Preview
Friend Module M_Print_LAB
	''' <summary>
	''' BC chooses a pale tint instead of white. The header text is rendered as rich text and added
	''' to the document outline. Firmenkopf is not changed here.
	''' </summary>
	Public Sub DruckeFirmenkopf(ByVal C1PD As C1.C1Preview.C1PrintDocument, ByVal BC As Boolean, ByRef Firmenkopf As String)
		Dim RAH As New RenderArea
		RAH.Style.BackColor = If(BC, Color.FromArgb(255, 240, 255, 240), Color.White)
		RAH.Style.Spacing.Bottom = "3mm"
		RAH.Children.Add(New C1.C1Preview.RenderRichText(Firmenkopf))
		C1PD.Body.Children.Add(RAH)
		C1PD.Outlines.Add("Business Header", RAH)
		'
	End Sub
	Public Sub DruckeTestBeschr(ByVal C1PD As C1.C1Preview.C1PrintDocument, ByVal BC As Boolean)
		Dim ImportText() As String = Split(F_TE.cDES, vbNewLine)
		Dim RTB As RenderText
		Dim RA As New RenderArea
		Dim i As Integer
		RA.Style.Font = New Font("Courier New", 10)
		' Runs from 1 to Length and reads element i-1. Split removed the line breaks, so each line
		' gets vbNewLine back inside its own RenderText.
		For i = 1 To ImportText.Length
			RTB = New RenderText(ImportText(i - 1) & vbNewLine)
			RA.Children.Add(RTB)
		Next
		'
		RA.Style.BackColor = If(BC, Color.FromArgb(255, 255, 240, 240), Color.White)
		RA.Style.Spacing.Bottom = "3mm"
		C1PD.Body.Children.Add(RA)
		C1PD.Outlines.Add("Test Description", RA)

	End Sub
End Module
