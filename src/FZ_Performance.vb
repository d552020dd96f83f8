Public Class FZ_Performance
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick, MyBase.Load
        L_Tot.Text = "Processor load total:       " & PC_Tot.NextValue.ToString("#0.0") & "%"
        L_Lab.Text = "Processor load processor 0: " & PC_Lab.NextValue.ToString("#0.0") & "%"
    End Sub
End Class
