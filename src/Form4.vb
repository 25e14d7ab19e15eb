''' <summary>
''' Makes the web browser control visible whenever the timer ticks.
''' </summary>
Public Class Form4

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        WebBrowser1.Visible = True
    End Sub
End Class
