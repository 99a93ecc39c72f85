''' <summary>
''' Counts Timer1's ticks and shows the running total in Label1.
''' </summary>
Public Class Form6
    Dim Seconds As Integer

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Seconds += 1
        Label1.Text = Seconds & " seconds"
    End Sub
End Class
