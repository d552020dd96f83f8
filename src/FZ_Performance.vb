Public Class FZ_Performance
    ' Readings of its own: F_ Timer2 reads the shared counters every second for the status bar.
    Private ReadOnly PC_Tot As New PerformanceCounter("Processor", "% Processor Time", "_Total")
    Private ReadOnly PC_Lab As New PerformanceCounter("Processor", "% Processor Time", "0")

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick, MyBase.Load
        L_Tot.Text = "Processor load total:       " & PC_Tot.NextValue.ToString("#0.0") & "%"
        L_Lab.Text = "Processor load processor 0: " & PC_Lab.NextValue.ToString("#0.0") & "%"
    End Sub
End Class
