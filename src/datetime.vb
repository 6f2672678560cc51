''' <summary>
''' Puts the current date and time in Label1 on load, then rewrites it on every Timer1 tick.
''' </summary>
Public Class datetime

    Private Sub datetime_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label1.Text = Now.ToString()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Label1.Text = Now.ToString()
    End Sub
End Class
