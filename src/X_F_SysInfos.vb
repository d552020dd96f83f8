''' <summary>
''' Each time the window is shown, fills the text box with the current thread's culture: its name,
''' separators, a sample number, date and time patterns, the current time and the UI culture.
''' </summary>
Public Class X_F_SysInfos
    Private Sub X_F_SysInfos_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Return
        Dim ci As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' N3 groups thousands and keeps three decimals, so en-US shows 1,234,567.891 and de-DE
        ' shows 1.234.567,891.
        TB_Info.Text = "Culture:            " & ci.Name & " (" & ci.DisplayName & ")" & vbCrLf _
            & "Decimal separator:  " & ci.NumberFormat.NumberDecimalSeparator & vbCrLf _
            & "Group separator:    " & ci.NumberFormat.NumberGroupSeparator & vbCrLf _
            & "Number:             " & (1234567.891).ToString("N3", ci) & vbCrLf _
            & "Short date pattern: " & ci.DateTimeFormat.ShortDatePattern & vbCrLf _
            & "Long time pattern:  " & ci.DateTimeFormat.LongTimePattern & vbCrLf _
            & "Now:                " & Date.Now.ToString(ci) & vbCrLf _
            & "UI culture:         " & Threading.Thread.CurrentThread.CurrentUICulture.Name
    End Sub
End Class
